Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz6ShuFhyo5KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz6ShuFhyo5KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5UriageRate8Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate8KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate8Kbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate8KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5KazeiUriage9() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5KazeiUriage9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5KazeiUriage9' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate9() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5UriageRate9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate9' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate9Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate9KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate9KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5UriageRate9Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate9KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate9Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate9KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5KazeiUriage10() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5KazeiUriage10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5KazeiUriage10' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate10() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5UriageRate10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate10' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate10Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate10KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate10KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5UriageRate10Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate10KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate10Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate10KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5KazeiUriage11() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5KazeiUriage11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5KazeiUriage11' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate11() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5UriageRate11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate11' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate11Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate11KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate11KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5UriageRate11Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate11KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate11Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate11KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5KazeiUriage12() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5KazeiUriage12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5KazeiUriage12' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate12() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5UriageRate12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate12' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5UriageRate12Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate12KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate12KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5UriageRate12Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate12KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5UriageRate12Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate12KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei13() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei13' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei14() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei14() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei14' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei14Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei14Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei14Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei15() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei15() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei15' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei15Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei15Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei15Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei16() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei16() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei16' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei16Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei16Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei16Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei17() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5Shouhizei17() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'Fhyo5Shouhizei17' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5Shouhizei17Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17KbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
