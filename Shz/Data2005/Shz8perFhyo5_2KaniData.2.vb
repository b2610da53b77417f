' Exposes the cells of one row of a typed DataSet as properties, most of them in pairs that read
' and write the same named column. Each N-prefixed member returns and stores the raw cell Object
' with no conversion, so DBNull.Value and other untyped values pass through unchanged. Its partner
' converts on read through NDec or NBool from the imported NullReplace module and stores its typed
' value directly on write. Every access looks the column up by its ColumnName string through the
' row's table field, so a renamed or absent column fails only when the property is used.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class Shz8perFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        
        ''' <summary>
        ''' Decimal view of the 13D amount cell; the caller sees the value only after NDec has
        ''' converted what the cell holds.
        ''' </summary>
        Public Property Fhyo5_2Kingaku13D() As Decimal
            Get
                ' The Try wraps both the named lookup and the conversion, but it catches only
                ' InvalidCastException, so an ArgumentException for an unknown column name still
                ' reaches the caller unchanged.
                Try 
                    ' The row indexer takes a String here, so the column is found by name on each
                    ' get rather than through a cached DataColumn.
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure as StrongTypingException, the standard
                    ' typed-DataSet error, keeping the original as InnerException so the first
                    ' cause stays visible.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed into the cell as given; no NDec-style conversion runs on
                ' write, so only reads pass through NDec.
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the raw 14A cell as Object with no conversion and no Try, so DBNull.Value comes
        ''' back as is; test it here before relying on the Decimal partner.
        ''' </summary>
        Public Property NFhyo5_2Kingaku14A() As Object
            Get
                ' No exception wrapping is needed here, because handing back the Object cannot
                ' raise InvalidCastException.
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AColumn.ColumnName)
            End Get
            Set
                ' Accepts any Object, which lets a caller put DBNull.Value into the cell; whether
                ' another value fits the column's type is checked by the DataRow, not by this
                ' setter.
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the same 14A cell as the N property above, so a write through either one
        ''' is seen by both.
        ''' </summary>
        Public Property Fhyo5_2Kingaku14A() As Decimal
            Get
                Try 
                    ' For example, a cell holding 1200 boxed as Decimal reads back as 1200; any
                    ' InvalidCastException raised while NDec converts the cell is reported as
                    ' StrongTypingException instead.
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Storing a Decimal here overwrites whatever the N accessor last wrote, including
                ' DBNull.Value.
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object view of the 14A Kbn cell, read and written as is; pairs with the Boolean
        ''' property that follows.
        ''' </summary>
        Public Property NFhyo5_2Kingaku14AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of the 14AKbn cell, produced by NBool from the imported module rather than
        ''' by a direct CBool cast.
        ''' </summary>
        Public Property Fhyo5_2Kingaku14AKbn() As Boolean
            Get
                Try 
                    ' Same shape as the Decimal getters: fetch the cell by name, convert it, and
                    ' reshape only an InvalidCastException.
                    Return NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Writes a boxed Boolean, so the column's DataType must accept a Boolean or the
                ' DataRow rejects the assignment at set time.
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 14B amount cell; there is no Try because nothing is converted on this path.
        ''' </summary>
        Public Property NFhyo5_2Kingaku14B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 14B; reads go through NDec and writes store the Decimal directly.
        ''' </summary>
        Public Property Fhyo5_2Kingaku14B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Wrapping here gives callers one exception type, StrongTypingException,
                    ' across every typed getter in this row.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object view of the 14BKbn flag, useful when DBNull.Value must be stored or detected
        ''' without NBool's conversion.
        ''' </summary>
        Public Property NFhyo5_2Kingaku14BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of 14BKbn; because NBool runs on each read, the result reflects whatever
        ''' was last stored through either member of the pair.
        ''' </summary>
        Public Property Fhyo5_2Kingaku14BKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Assigning False stores a real Boolean in the cell, which is distinct from
                ' DBNull.Value written through the N accessor.
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 14C amount cell; letters A to C are each followed by a Kbn flag pair, while D goes
        ''' straight on to the next number.
        ''' </summary>
        Public Property NFhyo5_2Kingaku14C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 14C, using the same NDec path and the same exception wrapping as 14A and
        ''' 14B.
        ''' </summary>
        Public Property Fhyo5_2Kingaku14C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object access to the 14CKbn flag; the getter returns the stored cell without checking
        ''' its type.
        ''' </summary>
        Public Property NFhyo5_2Kingaku14CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of 14CKbn; only an InvalidCastException from the lookup or NBool becomes
        ''' StrongTypingException.
        ''' </summary>
        Public Property Fhyo5_2Kingaku14CKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 14D amount cell; in this file no Kbn flag pair follows the D columns.
        ''' </summary>
        Public Property NFhyo5_2Kingaku14D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 14D, closing the 14 group before the 15 columns begin.
        ''' </summary>
        Public Property Fhyo5_2Kingaku14D() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Writes the Decimal without rounding or scaling, so a value such as 15.5 is
                ' stored exactly as 15.5.
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 15A amount cell; the 15 group repeats the 14 layout of A to C with flags, then D
        ''' without one.
        ''' </summary>
        Public Property NFhyo5_2Kingaku15A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 15A read through NDec.
        ''' </summary>
        Public Property Fhyo5_2Kingaku15A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message text is fixed and is the same for every column, so the column
                    ' involved must be traced from the call site or the stack.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object access to the 15AKbn flag cell with no conversion.
        ''' </summary>
        Public Property NFhyo5_2Kingaku15AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of 15AKbn; the value is converted by NBool on each get and never cached in
        ''' the row object.
        ''' </summary>
        Public Property Fhyo5_2Kingaku15AKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 15B amount cell, returned or stored exactly as given.
        ''' </summary>
        Public Property NFhyo5_2Kingaku15B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 15B sharing its cell with the N property above.
        ''' </summary>
        Public Property Fhyo5_2Kingaku15B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object access to the 15BKbn flag; the only way in this pair to store DBNull.Value.
        ''' </summary>
        Public Property NFhyo5_2Kingaku15BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of 15BKbn via NBool.
        ''' </summary>
        Public Property Fhyo5_2Kingaku15BKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The Boolean is boxed on assignment; the DataRow raises its own change events,
                ' and no extra logic runs in this setter.
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 15C amount cell.
        ''' </summary>
        Public Property NFhyo5_2Kingaku15C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 15C; a failed conversion surfaces as StrongTypingException with the cast
        ''' error inside.
        ''' </summary>
        Public Property Fhyo5_2Kingaku15C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object access to the 15CKbn flag cell.
        ''' </summary>
        Public Property NFhyo5_2Kingaku15CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of 15CKbn read through NBool.
        ''' </summary>
        Public Property Fhyo5_2Kingaku15CKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 15D amount cell; the 15 group ends here without a D flag.
        ''' </summary>
        Public Property NFhyo5_2Kingaku15D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 15D following the same get and set rules as the other amounts.
        ''' </summary>
        Public Property Fhyo5_2Kingaku15D() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 16A amount cell, opening the 16 group with the same A to D layout.
        ''' </summary>
        Public Property NFhyo5_2Kingaku16A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 16A; reading it calls NDec on the current cell value each time.
        ''' </summary>
        Public Property Fhyo5_2Kingaku16A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object access to the 16AKbn flag with no conversion.
        ''' </summary>
        Public Property NFhyo5_2Kingaku16AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of 16AKbn via NBool.
        ''' </summary>
        Public Property Fhyo5_2Kingaku16AKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 16B amount cell.
        ''' </summary>
        Public Property NFhyo5_2Kingaku16B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 16B; writes replace the cell and are seen at once by the N accessor.
        ''' </summary>
        Public Property Fhyo5_2Kingaku16B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object access to the 16BKbn flag cell.
        ''' </summary>
        Public Property NFhyo5_2Kingaku16BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of 16BKbn, converting through NBool and reshaping only cast errors.
        ''' </summary>
        Public Property Fhyo5_2Kingaku16BKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 16C amount cell.
        ''' </summary>
        Public Property NFhyo5_2Kingaku16C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 16C via NDec.
        ''' </summary>
        Public Property Fhyo5_2Kingaku16C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object access to the 16CKbn flag.
        ''' </summary>
        Public Property NFhyo5_2Kingaku16CKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of 16CKbn; an unknown column name still raises the DataRow's own
        ''' ArgumentException, not StrongTypingException.
        ''' </summary>
        Public Property Fhyo5_2Kingaku16CKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 16D amount cell, last of the 16 group.
        ''' </summary>
        Public Property NFhyo5_2Kingaku16D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 16D.
        ''' </summary>
        Public Property Fhyo5_2Kingaku16D() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 17A amount cell, opening the 17 group.
        ''' </summary>
        Public Property NFhyo5_2Kingaku17A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 17A; the conversion and the error wrapping are the same as for every
        ''' other typed amount here.
        ''' </summary>
        Public Property Fhyo5_2Kingaku17A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object access to the 17AKbn flag cell.
        ''' </summary>
        Public Property NFhyo5_2Kingaku17AKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of 17AKbn via NBool.
        ''' </summary>
        Public Property Fhyo5_2Kingaku17AKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw 17B amount cell.
        ''' </summary>
        Public Property NFhyo5_2Kingaku17B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of 17B read through NDec.
        ''' </summary>
        Public Property Fhyo5_2Kingaku17B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object access to the 17BKbn flag; this file gives no Boolean member for that cell, so a
        ''' typed read must come from elsewhere in the partial class.
        ''' </summary>
        Public Property NFhyo5_2Kingaku17BKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BKbnColumn.ColumnName)
            End Get
            Set
                ' Stores any Object, DBNull.Value included, directly into the 17BKbn cell.
                Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
