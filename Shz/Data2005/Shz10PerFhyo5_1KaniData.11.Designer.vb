Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo5_1KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo5_1KaniRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''Fhyo5_1Kingaku21DMinashi プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku21DMinashi() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku21DMinashi' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku21D プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku21D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku21D プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku21D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku21D' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku21DKbn プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku21DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku21DKbn プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku21DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku21DKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku21EMinashi プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku21EMinashi() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku21EMinashi プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku21EMinashi() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku21EMinashi' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku21E プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku21E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku21E プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku21E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku21E' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku21EKbn プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku21EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku21EKbn プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku21EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku21EKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku21FMinashi プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku21FMinashi() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21FMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21FMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku21FMinashi プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku21FMinashi() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21FMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku21FMinashi' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21FMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku21F プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku21F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku21F プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku21F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku21F' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku21FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku22X プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku22X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku22X プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku22X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku22X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku22D プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku22D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku22D プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku22D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku22D' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku22DKbn プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku22DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku22DKbn プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku22DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku22DKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku22E プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku22E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku22E プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku22E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku22E' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku22EKbn プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku22EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku22EKbn プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku22EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku22EKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku22F プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku22F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku22F プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku22F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku22F' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku22FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku23X プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku23X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku23X プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku23X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku23X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23XColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku23D プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku23D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku23D プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku23D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku23D' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23DColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku23DKbn プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku23DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku23DKbn プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku23DKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku23DKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku23E プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku23E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku23E プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku23E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku23E' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23EColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku23EKbn プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku23EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku23EKbn プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku23EKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku23EKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku23F プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku23F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''Fhyo5_1Kingaku23F プロパティ
        '''</summary>
        Public Property Fhyo5_1Kingaku23F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_1Kani' にある列 'Fhyo5_1Kingaku23F' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku23FColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NFhyo5_1Kingaku24X プロパティ
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_1Kingaku24X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_1Kani.Fhyo5_1Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
