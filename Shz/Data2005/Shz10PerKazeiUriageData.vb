Option Strict Off
Option Explicit On

Partial Public Class Shz10PerKazeiUriageData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiUriageRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed read goes through NullReplace.NDec rather than a direct cast, so that helper
        ''' decides what an empty cell becomes. The typed write takes a Decimal and so can never
        ''' store DBNull; clear the cell through NKazeiUriageKingaku8F-style N properties where they
        ''' exist.
        ''' </summary>
        Public Property KazeiUriageKingaku8F() As Decimal
            Get
                ' Reads use the row's default version. Inside a BeginEdit block that is the
                ' proposed value. On a row whose RowState is Deleted, the indexer throws
                ' DeletedRowInaccessibleException, and the Catch below leaves that exception
                ' unconverted.
                Try 
                    ' The Catch below turns only InvalidCastException into StrongTypingException.
                    ' Any other exception propagates unchanged, such as ArgumentException from the
                    ' row indexer when the table has no column of that name.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names both the table and the column so that a failure points at
                    ' one cell. The caught cast exception is kept as the inner exception, which
                    ' preserves the original cause.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku8F' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and written through the row indexer. Column change events
                ' and any constraint on the table apply as for every other row write, and a
                ' constraint violation surfaces here.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The N-prefixed twin exposes the raw cell. A read returns DBNull.Value unchanged for an
        ''' empty cell. Writing DBNull.Value through it is the only way shown to clear the column,
        ''' because the typed setter accepts only a Decimal. DebuggerNonUserCode makes the debugger
        ''' step over this property, while the typed property carries no such attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku8FKbn() As Object
            Get
                ' No conversion happens on this read. Callers must test for DBNull.Value
                ' themselves before casting the result.
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8FKbnColumn.ColumnName)
            End Get
            Set
                ' Option Strict Off lets any object reach this setter at compile time. A value the
                ' column's DataType cannot hold fails only at run time, as an ArgumentException
                ' raised by the row.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The read goes through NullReplace.NBool, so that helper decides the Boolean seen for an
        ''' empty cell. The wrapping of InvalidCastException matches the Decimal columns.
        ''' </summary>
        Public Property KazeiUriageKingaku8FKbn() As Boolean
            Get
                ' This has the same Try shape as the Decimal reads: the Boolean from NBool is
                ' returned directly. A failure other than an invalid cast, such as an unknown
                ' column name, leaves this getter as it was raised.
                Try 
                    ' NBool gets the boxed cell as Object, so it sees a DBNull, a stored Boolean
                    ' or any other stored type exactly as the row holds it. The Boolean callers
                    ' see for each case rests on that helper alone.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException. Callers that already catch
                    ' DataException around row access will therefore also catch this rewrapped
                    ' cast failure.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku8FKbn' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                ' A Boolean is always stored here. To empty this cell, assign DBNull.Value through
                ' NKazeiUriageKingaku8FKbn.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku8FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property pairs with KazeiUriageKingaku9 below. Both go through the row indexer for
        ''' KazeiUriageKingaku9Column, so a value written through either one is what the other reads
        ''' next.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku9() As Object
            Get
                ' The Object returned is what the row holds for this column, DBNull.Value
                ' included. Compare it with DBNull.Value or test it with IsDBNull before
                ' converting it or using it in arithmetic.
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9Column.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value clears the cell. On a row already added to its table with
                ' RowState Unchanged, any assignment here moves it to Modified, so
                ' DataSet.GetChanges will include the row.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property and each Decimal pair after it follow one pattern. The typed read goes
        ''' through NDec, with InvalidCastException rewrapped, and the typed write can never store
        ''' DBNull. The N-prefixed twin reads and writes the raw cell.
        ''' </summary>
        Public Property KazeiUriageKingaku9() As Decimal
            Get
                ' Only reads go through this Try. The setter below has no handler, so a write the
                ' column rejects surfaces as the row's own exception, not as
                ' StrongTypingException.
                Try 
                    ' If the cell holds 1200D, NDec receives that boxed Decimal. If the cell is
                    ' empty, NDec receives DBNull.Value, and the helper's own rule decides the
                    ' Decimal that comes back.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The column name is written into the literal text. After renaming
                    ' KazeiUriageKingaku9Column, update this message as well, or the error will
                    ' name the old column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku9' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                ' Negative amounts and values up to Decimal.MaxValue pass through unchecked. Any
                ' range rule for this amount has to be applied by the caller, since this setter
                ' applies none.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The D, E and F suffixes select separate columns of the same table. Each has its own raw
        ''' and typed pair, and none of them reads or writes another's cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku9D() As Object
            Get
                ' An empty KazeiUriageKingaku9D cell comes back here as DBNull.Value. This is the
                ' read to use when an absent amount must be kept apart from a stored one.
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Summing this property across rows counts every empty cell as whatever NDec returns for
        ''' DBNull. To leave empty cells out of a total, test NKazeiUriageKingaku9D against
        ''' DBNull.Value first.
        ''' </summary>
        Public Property KazeiUriageKingaku9D() As Decimal
            Get
                Try 
                    ' Each read fetches ColumnName from the column object and then looks the
                    ' column up by that name. If the column is renamed at run time, the lookup
                    ' still resolves under its new name.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku9D' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                ' Inside a BeginEdit block the value goes to the proposed version, and CancelEdit
                ' discards it. Outside such a block the row commits the write at once.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GeneratedCodeAttribute marks this accessor as tool-generated for code analysis. Together
        ''' with DebuggerNonUserCode, this sets the raw accessors apart from the typed Decimal
        ''' properties, which carry neither attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku9E() As Object
            Get
                ' No conversion takes place here, so a Decimal stored in KazeiUriageKingaku9E
                ' comes back boxed. Callers must unbox it with CDec or DirectCast after ruling out
                ' DBNull.Value.
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9EColumn.ColumnName)
            End Get
            Set
                ' If the column's DataType is Decimal, a string such as "12.5" written here is
                ' converted by the row to 12.5D. Text that cannot be parsed, such as "abc", raises
                ' ArgumentException.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed property reaches the same KazeiUriageKingaku9E cell as NKazeiUriageKingaku9E
        ''' above. It is the form to use when an empty cell may be read as NDec's substitute value.
        ''' </summary>
        Public Property KazeiUriageKingaku9E() As Decimal
            Get
                Try 
                    ' NDec's result goes straight back to the caller. No rounding or scaling is
                    ' applied between the stored cell and the returned Decimal.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku9E' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                ' The Decimal is boxed before it reaches the row, and it always arrives with a
                ' value. A cell written through this setter therefore never reads back as DBNull
                ' through the raw twin.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The raw accessor for KazeiUriageKingaku9F. Of this column's two properties, only this
        ''' one can both detect and produce an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku9F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed property for KazeiUriageKingaku9F follows the same read and write rules as
        ''' KazeiUriageKingaku9E and KazeiUriageKingaku9D above.
        ''' </summary>
        Public Property KazeiUriageKingaku9F() As Decimal
            Get
                Try 
                    ' A ReadOnly column does not affect reads. This line reaches the cell whatever
                    ' the column's ReadOnly setting.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku9F' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                ' If KazeiUriageKingaku9F is ReadOnly, the row raises ReadOnlyException here. The
                ' raw twin's setter raises the same exception, since both write through the same
                ' indexer.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The accessors for the 10, 10D, 10E and 10F columns repeat the 9 group, each addressing
        ''' its own column through the table field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku10() As Object
            Get
                ' DBNull.Value comes back unchanged for an empty KazeiUriageKingaku10 cell. Check
                ' for it before unboxing, because CDec of DBNull.Value raises
                ' InvalidCastException.
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10Column.ColumnName)
            End Get
            Set
                ' Assigning Nothing here has a different effect from assigning DBNull.Value. Use
                ' DBNull.Value when the intent is to clear the cell.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed property for KazeiUriageKingaku10 reads through NDec and writes a plain
        ''' Decimal, like every Decimal amount property in this class.
        ''' </summary>
        Public Property KazeiUriageKingaku10() As Decimal
            Get
                Try 
                    ' The row, not the caller, selects the version read here. Reading the original
                    ' value of a modified row needs the DataRow indexer with
                    ' DataRowVersion.Original.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku10' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                ' A write that produces no ColumnChanging veto is committed to the row
                ' immediately. Any handler that throws from ColumnChanging stops the value from
                ' being stored.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The raw accessor for KazeiUriageKingaku10D. It is the only one of this column's two
        ''' properties that can write DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku10D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed accessor for KazeiUriageKingaku10D. A failed cast becomes
        ''' StrongTypingException with the cast exception kept inside it.
        ''' </summary>
        Public Property KazeiUriageKingaku10D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception. Its
                    ' stack trace shows whether the cast failed inside NDec or in the row.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku10D' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The raw accessor for KazeiUriageKingaku10E. It returns and accepts Object, so any
        ''' conversion is left to the caller and to the column's DataType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku10E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed accessor for KazeiUriageKingaku10E. Like the others, it cannot distinguish an
        ''' empty cell from a stored value equal to NDec's result for DBNull.
        ''' </summary>
        Public Property KazeiUriageKingaku10E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku10E' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                ' The value stored is the Decimal exactly as passed. Any rounding to currency
                ' units has to happen before the assignment.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The raw accessor for KazeiUriageKingaku10F, the last column in the 10 group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku10F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed accessor for KazeiUriageKingaku10F. Its getter and setter each do a separate
        ''' name lookup through ColumnName.
        ''' </summary>
        Public Property KazeiUriageKingaku10F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku10F' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                ' Each assignment raises the table's ColumnChanged event for this column. A
                ' handler that writes to another column of the same row raises those events in
                ' turn.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kariuke, Zeikomi and Kingaku appear for each of the numbers 11, 12 and 13. Each gets a
        ''' raw and a typed accessor over its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKariuke11() As Object
            Get
                ' The raw read for KazeiUriageKariuke11. Use it to tell an unfilled Kariuke amount
                ' from a stored one.
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Kariuke, Zeikomi and Kingaku properties from here on differ only in the column they
        ''' address. A change to how one of them handles empty cells should be made to all of them
        ''' alike.
        ''' </summary>
        Public Property KazeiUriageKariuke11() As Decimal
            Get
                Try 
                    ' This read follows the Kingaku pattern, so an empty Kariuke11 cell gives the
                    ' same Decimal as an empty Kingaku cell would.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKariuke11' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                ' Nothing links the Kariuke, Zeikomi and Kingaku cells. Writing one does not
                ' update either of the others, and any relation among them has to be kept by the
                ' caller.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The raw accessor for KazeiUriageZeikomi11.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageZeikomi11() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed accessor for KazeiUriageZeikomi11, read through NDec.
        ''' </summary>
        Public Property KazeiUriageZeikomi11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageZeikomi11' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                ' If the row's table enforces constraints, a breach surfaces from this write.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku11() As Object
            Get
                ' DBNull.Value is returned as is for an empty KazeiUriageKingaku11 cell.
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed accessor for KazeiUriageKingaku11 rewraps only InvalidCastException, as all
        ''' the Decimal properties here do.
        ''' </summary>
        Public Property KazeiUriageKingaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku11' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The 12 group repeats the 11 group column for column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKariuke12() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed accessor for KazeiUriageKariuke12.
        ''' </summary>
        Public Property KazeiUriageKariuke12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKariuke12' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageZeikomi12() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi12Column.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here is the only way in this class to clear the Zeikomi12
                ' cell.
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed accessor for KazeiUriageZeikomi12, read through NDec.
        ''' </summary>
        Public Property KazeiUriageZeikomi12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageZeikomi12' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku12() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed accessor for KazeiUriageKingaku12.
        ''' </summary>
        Public Property KazeiUriageKingaku12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku12' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The 13 group repeats the 11 and 12 groups.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKariuke13() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed accessor for KazeiUriageKariuke13.
        ''' </summary>
        Public Property KazeiUriageKariuke13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKariuke13' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKariuke13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageZeikomi13() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed accessor for KazeiUriageZeikomi13.
        ''' </summary>
        Public Property KazeiUriageZeikomi13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageZeikomi13' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageZeikomi13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageKingaku13() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed accessor for KazeiUriageKingaku13, the last Decimal amount property in the
        ''' class.
        ''' </summary>
        Public Property KazeiUriageKingaku13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'KazeiUriageKingaku13' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the raw cell for RowVersion. The typed read throws on an empty cell, so use this
        ''' accessor for a row created with NewRow that has not yet received a RowVersion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                ' An empty cell comes back as DBNull.Value. A filled cell comes back as an Object
                ' that must be cast to Byte() before its bytes can be inspected.
                Return Me(Me.tableT_Shz10PerKazeiUriage.RowVersionColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value clears RowVersion. This is the only way shown here to do
                ' so, since the typed setter accepts a Byte array.
                Me(Me.tableT_Shz10PerKazeiUriage.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RowVersion has no NullReplace helper, unlike the Decimal, Boolean and String columns. An
        ''' empty cell therefore throws StrongTypingException here instead of yielding a default.
        ''' Wherever the cell may never have been filled, read NRowVersion or test it with IsNull
        ''' first.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' CType cannot turn DBNull.Value into a Byte array. It raises
                    ' InvalidCastException, which the Catch below rewraps, so this path is the one
                    ' the DBNull message actually describes.
                    Return CType(Me(Me.tableT_Shz10PerKazeiUriage.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'RowVersion' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' The array is passed to the row with no length check, so this setter accepts an
                ' array of any length.
                Me(Me.tableT_Shz10PerKazeiUriage.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The raw accessor for LastUpdateUserID. An empty cell reads back as DBNull.Value, before
        ''' NStr has any effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The read goes through NullReplace.NStr, so that helper decides the String returned for
        ''' an empty cell. Only InvalidCastException is rewrapped, as for the other typed columns.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    ' NStr receives the boxed cell. For an empty cell, the String returned is
                    ' whatever that helper yields for DBNull.Value.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiUriage.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'LastUpdateUserID' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                ' If the column sets a MaxLength, a longer String makes the row raise
                ' ArgumentException here.
                Me(Me.tableT_Shz10PerKazeiUriage.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The raw accessor for LastUpdateTime. It is the read to use when the time may never have
        ''' been set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiUriage.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiUriage.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with RowVersion, there is no helper here. An empty LastUpdateTime throws
        ''' StrongTypingException rather than returning a default Date, so read NLastUpdateTime when
        ''' the cell may be empty.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' CDate on DBNull.Value raises InvalidCastException, which is the only
                    ' exception the Catch converts.
                    Return CDate(Me(Me.tableT_Shz10PerKazeiUriage.LastUpdateTimeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiUriage' にある列 'LastUpdateTime' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                ' Date is a value type, so this setter always stores a date. To empty the cell,
                ' assign DBNull.Value through NLastUpdateTime.
                Me(Me.tableT_Shz10PerKazeiUriage.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Of the IsNull checks, only this one appears here, and it covers only
        ''' KazeiUriageKingaku1. Use it before the typed Decimal read when an empty cell must be
        ''' treated differently from NDec's substitute value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiUriageKingaku1Null() As Boolean
            ' Returns True only when the KazeiUriageKingaku1 cell holds DBNull. The stored value
            ' is inspected directly, with no NullReplace conversion, so this check can tell an
            ' empty cell from a stored value.
            Return Me.IsNull(Me.tableT_Shz10PerKazeiUriage.KazeiUriageKingaku1Column.ColumnName)
        End Function
        
    End Class
    
End Class
