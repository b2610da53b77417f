' Exposes one row's amount cells through pairs of properties, one pair for each column. The
' N-prefixed member reads and writes the raw cell as Object, including DBNull. The Decimal member
' of the same base name passes the cell to NullReplace.NDec on read and stores a Decimal on write.
' Both members of a pair index the row by the ColumnName of the column object held in the row's
' table field, so a write through either one is seen by the other. Option Strict Off allows
' implicit narrowing and late-bound conversions in these members without casts.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR030Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_ShzVR030Fhyo2_2IppanRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Raw accessor for the 16B amount. This attribute makes the debugger step over it, while
        ''' the Decimal accessor below has no such attribute and can be stepped into.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16B() As Object
            Get
                ' Returns the stored Object unchanged, so callers can compare it with DBNull.Value
                ' before converting. On a deleted row the DataRow indexer throws instead of
                ' returning a value.
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName)
            End Get
            Set
                ' Within this pair, the only way to empty the cell is to assign DBNull.Value here,
                ' because the Decimal setter can only store a number. The column's DataType
                ' decides what is accepted, and the indexer throws for a value it cannot convert.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of the same 16B cell. For example, if the raw setter stores 1200D, this
        ''' getter passes that boxed 1200 to NDec and returns the Decimal that comes back.
        ''' </summary>
        Public Property Fhyo2_2Kingaku16B() As Decimal
            Get
                ' Only the conversion is guarded. The row is not modified by a read, so a failure
                ' here leaves the cell as it was.
                Try
                    ' The cell can hold DBNull. Whether an empty cell becomes a number or an
                    ' exception is decided inside NDec, not by this property.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught; its message says the 16B value is
                    ' DBNull. The caught exception is kept as InnerException, and any other
                    ' exception type passes through unwrapped.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16B' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                ' Boxes the Decimal and stores it, which fires the table's ColumnChanging and
                ' ColumnChanged events. Between BeginEdit and EndEdit the value lands in the
                ' proposed version.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 16C, built like the 16B pair. When editing, keep both members of this
        ''' pair on the same column object, or reads and writes will go to different cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16C() As Object
            Get
                ' Indexing by name performs a column lookup on each access. The name comes from
                ' the column object itself, so it stays in step with that column's ColumnName.
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 16C. After the raw setter stores DBNull.Value, this getter does not
        ''' throw on its own; it hands DBNull to NDec, and the outcome depends on NDec.
        ''' </summary>
        Public Property Fhyo2_2Kingaku16C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The wrapped message names 16C, so a caught StrongTypingException shows which
                    ' cell failed to convert.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                ' Storing 0D keeps a real zero, which is not the same as an empty cell.
                ' NFhyo2_2Kingaku16C then returns 0D, not DBNull.Value.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 16X. Use it to check for an empty cell, because the Decimal getter
        ''' below gives no direct way to tell empty from converted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 16X, read through NDec like the other amounts. Code that sums several of
        ''' these getters adds whatever NDec returns for each empty cell.
        ''' </summary>
        Public Property Fhyo2_2Kingaku16X() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only a cast failure becomes StrongTypingException. Exceptions from the
                    ' indexer itself, such as on a deleted or detached row, reach the caller in
                    ' their original type.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16X' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku16XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 17A. Assigning through it skips the Decimal setter entirely, so any
        ''' value the column type accepts can be stored here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 17A. For example, if the raw setter stores DBNull.Value, a later read
        ''' returns NDec's result for DBNull, and it returns the cell's value again only after a
        ''' number is written back.
        ''' </summary>
        Public Property Fhyo2_2Kingaku17A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17A' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                ' Assigning 1500D here makes NFhyo2_2Kingaku17A return a boxed 1500 on its next
                ' read.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 17B. It returns the Default version, which is the proposed value while
        ''' the row is being edited and the current value otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 17B. It reads the same version as the raw accessor, so both give the
        ''' same value during an edit.
        ''' </summary>
        Public Property Fhyo2_2Kingaku17B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17B' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                ' Rejecting the change with RejectChanges after this assignment restores the
                ' original 17B value, because the DataRow tracks versions.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 17C, following the same pattern as the other raw accessors in this row
        ''' class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 17C. Its getter and setter use exactly the same column expression as the
        ''' raw pair.
        ''' </summary>
        Public Property Fhyo2_2Kingaku17C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names 17C. The original exception is still kept as
                    ' InnerException for diagnosis.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 17X. As with the other amounts, only this member can store DBNull into
        ''' the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 17X. A negative amount such as -300D is stored and read back as -300,
        ''' because neither accessor applies any range check.
        ''' </summary>
        Public Property Fhyo2_2Kingaku17X() As Decimal
            Get
                Try
                    ' The catch below guards only this conversion of the 17X cell, not the later
                    ' use of the result.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17X' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku17XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 18A, which begins the 18 group of A, B, C and X amounts, each handled
        ''' the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 18A. The conversion goes through NDec, as for every amount in this row.
        ''' </summary>
        Public Property Fhyo2_2Kingaku18A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18A' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal, so a caller passing another numeric type relies on a
                ' widening or Option Strict Off conversion before the value is stored.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 18B. An ArgumentException from the indexer means the value did not fit
        ''' the column's DataType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 18B. Precision is whatever the stored Decimal carries; these accessors
        ''' do no rounding.
        ''' </summary>
        Public Property Fhyo2_2Kingaku18B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18B' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 18C. It reads and writes the same cell as the Fhyo2_2Kingaku18C
        ''' property below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 18C. For example, storing 999.5D keeps 999.5 exactly, since Decimal is
        ''' base-ten.
        ''' </summary>
        Public Property Fhyo2_2Kingaku18C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 18X. Compare its result with DBNull.Value when an empty cell must be
        ''' treated differently from zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku18X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 18X, closing the 18 group. The try/catch structure matches the other
        ''' Decimal getters.
        ''' </summary>
        Public Property Fhyo2_2Kingaku18X() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The error text names 18X. The caught InvalidCastException is kept as
                    ' InnerException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku18X' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku18XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 19A, which opens the 19 group of amounts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 19A. Each read makes a fresh NDec call; nothing is cached on the row.
        ''' </summary>
        Public Property Fhyo2_2Kingaku19A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19A' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 19B. Writes here raise the same column events as writes through the
        ''' Decimal setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 19B. Assigning it and then reading it returns the assigned Decimal, as
        ''' long as NDec returns a numeric cell unchanged.
        ''' </summary>
        Public Property Fhyo2_2Kingaku19B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19B' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 19C, indexed by the same column name as its Decimal partner.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 19C. An InvalidCastException from the conversion is reported below as a
        ''' StrongTypingException.
        ''' </summary>
        Public Property Fhyo2_2Kingaku19C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 19X. It is the member to use when copying the cell, including an empty
        ''' cell, to another row without conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku19X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 19X, closing the 19 group. Reading it does not change the row's
        ''' RowState.
        ''' </summary>
        Public Property Fhyo2_2Kingaku19X() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku19X' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                ' Writing here changes a Unchanged row to Modified, so the change is picked up by
                ' later GetChanges or adapter updates.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku19XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 20A, which opens the 20 group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 20A. Reads go through NDec, and conversion failures are wrapped below.
        ''' </summary>
        Public Property Fhyo2_2Kingaku20A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20A' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 20B. A caller can also set it to a boxed numeric string when the column
        ''' type can parse it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 20B. Like every Decimal setter here, it cannot store an empty cell.
        ''' </summary>
        Public Property Fhyo2_2Kingaku20B() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20B' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 20C, sharing its cell with the Fhyo2_2Kingaku20C property below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 20C. It goes through NDec on every read.
        ''' </summary>
        Public Property Fhyo2_2Kingaku20C() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 20X. Use it to detect an empty cell before relying on the Decimal
        ''' getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku20X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 20X, closing the 20 group. The conversion and wrapping match the
        ''' preceding amounts.
        ''' </summary>
        Public Property Fhyo2_2Kingaku20X() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku20X' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku20XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for 21A, the last amount column in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku21A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of 21A. Getter and setter address the same cell as NFhyo2_2Kingaku21A, so
        ''' reads and writes stay consistent between the two.
        ''' </summary>
        Public Property Fhyo2_2Kingaku21A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names 21A, the last column covered here. Other exception types
                    ' from the indexer propagate unchanged.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku21A' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
