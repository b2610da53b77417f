' Exposes one row of the T_Shz10PerKazeiFudosan table as typed properties built on the DataRow's
' name-keyed indexer. Most columns come in pairs: an N-prefixed Object property reads and writes
' the raw cell, DBNull included, and a typed property casts the cell on read and stores the typed
' value on write. Decimal and String reads first pass the raw value through NullReplace, while
' RowVersion and LastUpdateTime are cast directly, so a DBNull cell in those two ends in
' StrongTypingException. IsXNull and SetXNull methods test a cell for DBNull or store DBNull in
' it. Every member reaches its column through the tableT_Shz10PerKazeiFudosan field, so that field
' must be set before any of them is used.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerKazeiFudosanData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz10PerKazeiFudosanRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed read of FudosanKazei13A. The column is found by the ColumnName of the table
        ''' field's column object on every call, so the lookup follows that object's current name
        ''' rather than a fixed string.
        ''' </summary>
        Public Property FudosanKazei13A() As Decimal
            Get
                ' Only InvalidCastException is caught; anything else thrown while reading the cell
                ' or inside NullReplace.NDec passes out unchanged.
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13AColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure as the StrongTypingException that typed DataSets
                    ' use for bad cell reads, keeping the original as the inner exception; the
                    ' message is fixed text naming the table and column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei13A' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' DataRow checks the boxed Decimal against the column type and raises its
                ' column-changing events; an Unchanged row becomes Modified until AcceptChanges is
                ' called.
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for FudosanKazei13B: the getter hands back the cell exactly as stored, so a
        ''' DBNull cell stays distinguishable from a number. The setter stores any object and leaves
        ''' conversion to the DataColumn, which throws ArgumentException for a value it cannot
        ''' convert to the column type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei13B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning DBNull.Value here is how this column is emptied, since the Decimal
                ' setter of FudosanKazei13B has no way to express an empty cell.
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: after FudosanKazei13B = 250D, NFudosanKazei13B returns the boxed 250D. A read
        ''' through this getter goes through NullReplace.NDec before the CType, so its result for a
        ''' DBNull cell comes from NDec rather than from the cast.
        ''' </summary>
        Public Property FudosanKazei13B() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13BColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei13B' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writes the same cell that NFudosanKazei13B exposes, so the two setters overwrite
                ' each other.
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of FudosanKazei13C, DBNull included, and the only accessor shown for
        ''' storing DBNull in that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei13C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The DataColumn rejects a value it cannot convert with ArgumentException before
                ' the row changes.
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of FudosanKazei13C: raw cell, then NullReplace.NDec, then CType; only a
        ''' cast failure becomes StrongTypingException.
        ''' </summary>
        Public Property FudosanKazei13C() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13CColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei13C' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Storing a Decimal here makes a later NFudosanKazei13C read return that same
                ' number boxed.
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for FudosanKazei13D, for callers that must see or set DBNull rather than a
        ''' converted number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei13D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13DColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed FudosanKazei13D, read through NullReplace.NDec and then cast; it writes the same
        ''' cell as NFudosanKazei13D.
        ''' </summary>
        Public Property FudosanKazei13D() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13DColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei13D' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13DColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object get and set of the FudosanKazei13E cell with no conversion on either side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei13E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13EColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Converts FudosanKazei13E through NullReplace.NDec before the cast, the same read path as
        ''' the other Fudosan Decimal properties.
        ''' </summary>
        Public Property FudosanKazei13E() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13EColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei13E' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13EColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Untyped access to FudosanKazei13F; reading it is the way to check for DBNull before
        ''' relying on the Decimal getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei13F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13FColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal access to FudosanKazei13F; a failed CType surfaces as StrongTypingException with
        ''' the InvalidCastException inside.
        ''' </summary>
        Public Property FudosanKazei13F() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13FColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei13F' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei13FColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for FudosanKazei14A, one of the paired Object and Decimal views over the
        ''' same cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei14A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' FudosanKazei14A as Decimal, produced by NullReplace.NDec followed by CType on the raw
        ''' cell.
        ''' </summary>
        Public Property FudosanKazei14A() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14AColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei14A' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object view of FudosanKazei14B; setting DBNull.Value on a column that disallows nulls
        ''' raises NoNullAllowedException from DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei14B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed FudosanKazei14B; the setter boxes the Decimal into the same cell the N accessor
        ''' reads.
        ''' </summary>
        Public Property FudosanKazei14B() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14BColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei14B' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw FudosanKazei14C cell, returned and stored as an Object without conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei14C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' FudosanKazei14C through NullReplace.NDec and CType, with cast failures reported as
        ''' StrongTypingException.
        ''' </summary>
        Public Property FudosanKazei14C() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14CColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei14C' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Untyped FudosanKazei14D accessor for code that must store or detect DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei14D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14DColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of FudosanKazei14D over the cell that NFudosanKazei14D also reads and
        ''' writes.
        ''' </summary>
        Public Property FudosanKazei14D() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14DColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei14D' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14DColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw FudosanKazei14E cell as an Object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei14E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14EColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' FudosanKazei14E converted by NullReplace.NDec before the Decimal cast.
        ''' </summary>
        Public Property FudosanKazei14E() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14EColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei14E' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14EColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Object access to FudosanKazei14F with no conversion, DBNull included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei14F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14FColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed FudosanKazei14F; only InvalidCastException is wrapped, so other failures keep
        ''' their own exception type.
        ''' </summary>
        Public Property FudosanKazei14F() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14FColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei14F' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei14FColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for FudosanKazei15A.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFudosanKazei15A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei15AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei15AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' FudosanKazei15A as Decimal through NullReplace.NDec and CType, following the same read
        ''' path as the 13 and 14 columns.
        ''' </summary>
        Public Property FudosanKazei15A() As Decimal
            Get
                Try
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei15AColumn.ColumnName)), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei15A' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writes FudosanKazei15A; a Detached row takes the value without any change in
                ' RowState.
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei15AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw RowVersion cell; DBNull comes back as is, which makes this accessor the one to check
        ''' before reading the Byte() property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Byte array view of RowVersion. Unlike the Decimal columns there is no NullReplace step,
        ''' so a DBNull cell makes CType throw InvalidCastException, which is rethrown as
        ''' StrongTypingException.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableT_Shz10PerKazeiFudosan.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'RowVersion' の値は DBNull です" & _
                            "。", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                ' Stores the given array in the RowVersion cell through the same name-keyed
                ' indexer.
                Me(Me.tableT_Shz10PerKazeiFudosan.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw LastUpdateUserID cell, DBNull included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of LastUpdateUserID: the raw cell goes through NullReplace.NStr, the String
        ''' counterpart of the NDec step, before the CType.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiFudosan.LastUpdateUserIDColumn.ColumnName)), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'LastUpdateUserID' の値は DBN" & _
                            "ull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Stores the String in the LastUpdateUserID cell that NLastUpdateUserID also
                ' exposes.
                Me(Me.tableT_Shz10PerKazeiFudosan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw LastUpdateTime cell; reading it is the only shown way to find a DBNull here without
        ''' triggering an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz10PerKazeiFudosan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Date view of LastUpdateTime, cast directly with no NullReplace step, so a DBNull cell
        ''' ends in StrongTypingException rather than a default date.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableT_Shz10PerKazeiFudosan.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'LastUpdateTime' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Boxes the Date into the cell; Date is a value type, so clearing the column takes
                ' NLastUpdateTime = DBNull.Value instead.
                Me(Me.tableT_Shz10PerKazeiFudosan.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' True when FudosanKazei1A holds DBNull; DataRow.IsNull resolves the column by name and
        ''' throws ArgumentException if no column has that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei1ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1AColumn.ColumnName)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei1ANull()
            ' Convert.DBNull is DBNull.Value, so this empties FudosanKazei1A; a column that
            ' disallows nulls rejects it with NoNullAllowedException.
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for FudosanKazei1B, found by column name like every Is...Null check here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei1BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1BColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Empties FudosanKazei1B by storing DBNull; an Unchanged row becomes Modified even if the
        ''' cell was already DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei1BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether FudosanKazei1C is DBNull; it never throws for a DBNull cell, since it
        ''' does not convert the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei1CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1CColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears FudosanKazei1C to DBNull through the row indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei1CNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull check for FudosanKazei1D.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei1DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1DColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Sets FudosanKazei1D to DBNull; afterwards IsFudosanKazei1DNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei1DNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests FudosanKazei1E for DBNull without reading it through any conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei1ENull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1EColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in FudosanKazei1E, raising the usual DataRow column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei1ENull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1EColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for FudosanKazei1F.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei1FNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1FColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears FudosanKazei1F; the write is subject to the column's AllowDBNull setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei1FNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei1FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when FudosanKazei2A holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei2ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2AColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Puts DBNull into FudosanKazei2A through the name-keyed indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei2ANull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull check for FudosanKazei2B.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei2BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2BColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Empties FudosanKazei2B; afterwards IsFudosanKazei2BNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei2BNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether FudosanKazei2C is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei2CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2CColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Sets FudosanKazei2C to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei2CNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull test for FudosanKazei2D, resolved by column name on each call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei2DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2DColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears FudosanKazei2D to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei2DNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports whether FudosanKazei2E holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei2ENull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2EColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull in FudosanKazei2E; a column that disallows nulls rejects it with
        ''' NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei2ENull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2EColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DBNull check for FudosanKazei2F.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFudosanKazei2FNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2FColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Empties FudosanKazei2F by writing Convert.DBNull, which is DBNull.Value; afterwards
        ''' IsFudosanKazei2FNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFudosanKazei2FNull()
            Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei2FColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
