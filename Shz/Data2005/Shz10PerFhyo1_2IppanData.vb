' Extends the typed row of table T_Shz10PerFhyo1_2Ippan with paired accessors for a run of amount
' columns and their Boolean flag columns. For a column, an N-prefixed Object property reads and
' writes the raw cell, so DBNull.Value passes through unchanged. The same-named property without
' the prefix converts the cell through NullReplace.NDec or NullReplace.NBool, and on write it
' takes only a Decimal or Boolean. Both forms find the cell by name, using ColumnName from the
' column objects on the row's tableT_Shz10PerFhyo1_2Ippan field, so the two properties of a pair
' always address the same cell.
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics

Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class Shz10PerFhyo1_2IppanData
    Inherits DataSet

    Partial Public Class T_Shz10PerFhyo1_2IppanRow
        Inherits DataRow

        ''' <summary>
        ''' Typed Boolean view of Fhyo1_2Kingaku1_2CKbn. It has no debugger attributes, unlike the
        ''' N-prefixed Object properties below, so with Just My Code enabled the debugger still
        ''' steps into it.
        ''' </summary>
        Public Property Fhyo1_2Kingaku1_2CKbn() As Boolean
            Get
                ' Only InvalidCastException is translated here. Any other exception from the
                ' indexer reaches the caller unchanged, such as an ArgumentException for a column
                ' name the table lacks or the exception raised when reading a deleted row.
                Try
                    ' The column name is read from the table's column object on every call, so the
                    ' lookup follows whatever ColumnName holds at that moment. The raw cell,
                    ' DBNull included, is handed to NullReplace.NBool, and what comes back for an
                    ' empty cell is decided there, not here.
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_2CKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    ' The cast failure is passed as the inner exception, which keeps its stack
                    ' trace and the actual conversion detail. The message text names this table
                    ' and column, so each property carries its own copy of the string.
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku1_2CKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' The Boolean is stored through the DataRow indexer, which converts it to the
                ' column's DataType, raises ColumnChanging and ColumnChanged, and marks an
                ' Unchanged row as Modified. A Boolean parameter cannot carry DBNull, so emptying
                ' this cell again means assigning DBNull.Value through the row indexer.
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_2CKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' DebuggerNonUserCodeAttribute lets the debugger step over this accessor when Just My Code
        ''' is on. GeneratedCodeAttribute tags it as produced by TypedDataSetGenerator for
        ''' code-analysis tools.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku1_2X() As Object
            Get
                ' Returns the cell as stored, with no conversion and no Try block, so an empty
                ' cell comes back as DBNull.Value rather than raising. Callers can test it with
                ' IsDBNull before casting.
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_2XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Accepts any object, which makes this the way to write DBNull.Value into the
                ' column. The DataRow indexer still converts the value to the column's DataType
                ' and throws if it cannot.
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_2XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the same cell that NFhyo1_2Kingaku1_2X exposes as Object. For example,
        ''' assigning 1500D here and then reading NFhyo1_2Kingaku1_2X yields that 1500 as Object,
        ''' which must be cast back before arithmetic.
        ''' </summary>
        Public Property Fhyo1_2Kingaku1_2X() As Decimal
            Get
                Try
                    ' NullReplace.NDec receives the raw cell and its result is returned as is. If
                    ' the conversion raises InvalidCastException, it ends up in the catch below.
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_2XColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku1_2X' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' This setter always stores a Decimal, never DBNull, so once written the cell can
                ' be emptied again only through NFhyo1_2Kingaku1_2X or the row indexer.
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku1_2XColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for Fhyo1_2Kingaku2A, which begins the A, B, C and X sequence for index
        ''' 2. The A, B and C amounts each sit next to a Kbn flag pair, while the X amount has none.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku2A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning Nothing here is stored by the DataRow indexer as DBNull.Value, the
                ' same as assigning DBNull.Value directly.
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads Fhyo1_2Kingaku2A as Decimal through NDec. This getter and NFhyo1_2Kingaku2A share
        ''' one cell with no cached copy in the row class, so a value written through either is seen
        ''' by the other at once.
        ''' </summary>
        Public Property Fhyo1_2Kingaku2A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2AColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku2A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2AColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the flag column belonging to the 2A amount. Writing DBNull.Value here is
        ''' distinct from writing False, and reading back through this property keeps the two apart,
        ''' whereas the Boolean property hands both to NBool.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku2AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of Fhyo1_2Kingaku2AKbn built on NullReplace.NBool. Code that must know
        ''' whether the flag was ever set should check NFhyo1_2Kingaku2AKbn for DBNull first.
        ''' </summary>
        Public Property Fhyo1_2Kingaku2AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2AKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku2AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Storing True or False replaces any DBNull in the flag. For a row loaded as
                ' Unchanged, the previous value stays available as the Original version until
                ' AcceptChanges or RejectChanges.
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2AKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the 2B amount. Throughout this class the N prefix marks the raw form
        ''' of a pair, so a property's return type tells which path a call takes: raw Object or
        ''' converted value.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku2B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of the 2B amount. A caller summing amounts, say 2A at 1000 plus 2B at 250
        ''' giving 1250, gets whatever NDec yields for an empty cell as one of the terms, so empty
        ''' cells take part in the total without any special check.
        ''' </summary>
        Public Property Fhyo1_2Kingaku2B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2BColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku2B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2BColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns the 2B flag cell unconverted. With no catch around it, an Object read never
        ''' produces the StrongTypingException that the Boolean form can throw.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku2BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The 2B flag follows the same NBool path as the 2A flag; only the column object taken
        ''' from the table field differs. Copying this block for another column means changing the
        ''' column property in the getter, the setter and the message alike.
        ''' </summary>
        Public Property Fhyo1_2Kingaku2BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2BKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku2BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2BKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the 2C amount, the last lettered amount of index 2 with a Kbn flag
        ''' before 2X.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku2C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1_2Kingaku2C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2CColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku2C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning a Decimal with fractional digits, such as 12.5D, keeps those digits
                ' only if the column's DataType can hold them. The indexer converts on write, and
                ' the getter converts again through NDec on read.
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2CColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw 2C flag; what this setter receives is stored after the indexer's conversion, and
        ''' DBNull.Value leaves the flag empty.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku2CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2CKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2CKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean read of the 2C flag, returned even when the matching amount Fhyo1_2Kingaku2C is
        ''' empty. The class keeps no rule tying a flag to its amount, so each may be set or cleared
        ''' on its own.
        ''' </summary>
        Public Property Fhyo1_2Kingaku2CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2CKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku2CKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2CKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The 2X amount has an Object and a Decimal accessor like the lettered amounts, but no Kbn
        ''' column beside it in this class.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku2X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of 2X. Nothing here derives 2X from 2A, 2B or 2C, so it holds only what was
        ''' last written to its own column.
        ''' </summary>
        Public Property Fhyo1_2Kingaku2X() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2XColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku2X' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku2XColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The index 3 block repeats the index 2 layout column for column: 3A, 3B and 3C each with
        ''' a Kbn flag, then 3X. A change to how one block reads or writes its cells has to be made
        ''' in both to keep them consistent.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku3A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 3A. On a row created by NewRow and not yet filled, this passes the
        ''' column's DefaultValue to NDec, which is DBNull unless one was set.
        ''' </summary>
        Public Property Fhyo1_2Kingaku3A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3AColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku3A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3AColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw 3A flag cell. Use it together with NFhyo1_2Kingaku3A when a copy must carry
        ''' emptiness across rows, since copying through the typed pair would turn empty cells into
        ''' whatever NDec and NBool return.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku3AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Getter and setter of the Boolean 3A flag are not symmetric: a read may turn DBNull into
        ''' a Boolean through NBool, but a write cannot put DBNull back.
        ''' </summary>
        Public Property Fhyo1_2Kingaku3AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3AKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku3AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3AKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the 3B amount. Comparing two rows through it compares boxed values,
        ''' so Equals is needed for a value comparison rather than a reference test with Is.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku3B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' A StrongTypingException from this getter names 3B in its message. That identifies the
        ''' failing column even when several amounts are read in one expression.
        ''' </summary>
        Public Property Fhyo1_2Kingaku3B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3BColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku3B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3BColumn.ColumnName) = Value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku3BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Callers that catch InvalidCastException will not see conversion failures from this
        ''' getter, because they arrive wrapped as StrongTypingException.
        ''' </summary>
        Public Property Fhyo1_2Kingaku3BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3BKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku3BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3BKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for 3C, returning and storing the cell with no conversion of its own.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku3C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal 3C read. Each access repeats the name lookup, so reading the same amount inside
        ''' a loop costs one lookup per pass; holding the value in a local avoids that.
        ''' </summary>
        Public Property Fhyo1_2Kingaku3C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3CColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku3C' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3CColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw 3C flag, the last Kbn column of index 3.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku3CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3CKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3CKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean 3C flag; like the other flag getters, it can raise StrongTypingException, which
        ''' the raw form cannot.
        ''' </summary>
        Public Property Fhyo1_2Kingaku3CKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3CKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku3CKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3CKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for 3X, the amount that closes the index 3 block without a flag column.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku3X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal 3X read, independent of 3A to 3C in the same way that 2X is independent of its
        ''' lettered amounts.
        ''' </summary>
        Public Property Fhyo1_2Kingaku3X() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3XColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku3X' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku3XColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The index 4 block starts here in the same order: 4A and its flag, 4B and its flag, then
        ''' 4C.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku4A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' With 4A at 800 and 4B at 200, a caller adding them through these getters gets 1000, and
        ''' no property here writes that result back to the row.
        ''' </summary>
        Public Property Fhyo1_2Kingaku4A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4AColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku4A' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4AColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw 4A flag; DBNull.Value written here remains visible as DBNull on the next read
        ''' through this property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku4AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean 4A flag, read through NBool with the same wrapping of cast failures as every
        ''' typed getter in the class.
        ''' </summary>
        Public Property Fhyo1_2Kingaku4AKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4AKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku4AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4AKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for 4B, the last amount in this class that is followed by a Kbn flag
        ''' pair.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku4B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal 4B read, converted by NDec each time the property is read.
        ''' </summary>
        Public Property Fhyo1_2Kingaku4B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4BColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku4B' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A negative Decimal such as -300D is stored as given, since no range check is
                ' made before the indexer.
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4BColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw 4B flag cell, returned and stored exactly as the row holds it.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku4BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean 4B flag. Its message names 4BKbn, so an exception points at the flag rather than
        ''' at the 4B amount.
        ''' </summary>
        Public Property Fhyo1_2Kingaku4BKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4BKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException( _
                    "テーブル 'T_Shz10PerFhyo1_2Ippan' にある列 'Fhyo1_2Kingaku4BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4BKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Object accessor for the 4C amount, the last member of this row class.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_2Kingaku4C() As Object
            Get
                ' As with every N-prefixed getter, the value is returned without a Try, so
                ' handling of empty cells is left to the caller.
                Return Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Passing a string such as "12" relies on the indexer converting it to the
                ' column's DataType. Text it cannot convert raises an ArgumentException there.
                Me(Me.tableT_Shz10PerFhyo1_2Ippan.Fhyo1_2Kingaku4CColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
