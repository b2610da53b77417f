' Defines a typed DataSet holding one table whose rows expose each cell in two ways. An N-prefixed
' property reads and writes the raw cell Object, and a same-named typed property converts the cell
' through the NullReplace helpers. Every row caches its owning typed table when it is built, then
' finds each cell by that table's column names, so a row only works inside that table type.
' GetTypedTableSchema describes the table as an XML Schema complex type. It also adds the dataset
' schema to the caller's XmlSchemaSet, skipping the add when a serialized byte comparison finds a
' matching schema already there.
Partial Public Class ShzVR030Fhyo2_1IppanData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_ShzVR030Fhyo2_1IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR030Fhyo2_1IppanRow)

        ''' <summary>
        ''' Builds a complex type made of a sequence of any-schema elements followed by one diffgram
        ''' element, plus two fixed attributes. As a side effect it adds the dataset schema to xs.
        ''' The same type object is returned on both paths, whether the schema is added or a match
        ''' is found.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This new dataset instance only supplies Namespace for the fixed attribute and the
            ' serializable schema for registration. It is never filled or returned.
            Dim ds As ShzVR030Fhyo2_1IppanData = New ShzVR030Fhyo2_1IppanData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue let any number of XML Schema elements, including
            ' none, appear ahead of the diffgram part. Lax means each element is validated only
            ' where a schema for it is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The diffgram element carries the row data itself, so it is a separate particle
            ' placed after the schema elements.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element,
            ' unlike the open-ended schema particle before it.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The namespace attribute is fixed to the dataset's own namespace, so an instance
            ' document can only state that one value.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The table class name is fixed into the type the same way, tying the described
            ' element to T_ShzVR030Fhyo2_1IppanDataTable.
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "T_ShzVR030Fhyo2_1IppanDataTable"
            type.Attributes.Add(attribute2)
            ' The particle is attached only after both any elements have been added, so the
            ' sequence order is schema elements first, then the diffgram.
            type.Particle = sequence
            ' The dataset schema is serialized and compared below, or added to xs if no match is
            ' found.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The duplicate search runs only when xs already holds schemas in the same target
            ' namespace. An empty set, or one without that namespace, goes straight to the Add
            ' below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the dataset schema bytes and s2 is reused for each candidate. Both
                ' streams are closed in the Finally block whichever way the method leaves.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once, outside the loop, because its bytes do
                    ' not change between candidates.
                    dsSchema.Write(s1)
                    ' Only schemas registered under the same target namespace are candidates;
                    ' schemas in other namespaces are never compared.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 puts each candidate on a clean stream. Without it, a
                        ' 900-byte first candidate followed by a 700-byte second one would leave
                        ' 1600 bytes, and the length test would compare the wrong data.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule a candidate out without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            ' Writing left both streams at their ends, so both are rewound before
                            ' the byte walk.
                            s1.Position = 0
                            s2.Position = 0

                            ' The loop has an empty body because all the work is in the condition.
                            ' Each pass reads one byte from each stream, so they stay in step.
                            ' AndAlso skips the reads once s1 is exhausted, and the loop stops at
                            ' the end of s1 or at the first unequal pair.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 is treated as a match. The method then
                            ' returns at once, leaves xs unchanged and does not add the schema a
                            ' second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Close runs even on the early Return inside the loop. The null checks never
                    ' fail here, since both streams are created before the Try.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs had nothing in this namespace or no candidate matched. The dataset
            ' schema is added here, and this is the only place xs is changed.
            xs.Add(dsSchema)
            ' The same type built above is returned, whether or not a schema was added.
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ShzVR030Fhyo2_1IppanRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The constructor is Friend, so code outside this assembly cannot call it; rows come from
        ''' a DataRowBuilder passed by the table. It runs once per row and fixes the row's table
        ''' reference for every property below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cast once and cached. Every property reads column names through
            ' this field instead of casting on each access. The cast throws if the row's table is
            ' not a T_ShzVR030Fhyo2_1IppanDataTable.
            Me.tableT_ShzVR030Fhyo2_1Ippan = CType(Me.Table, T_ShzVR030Fhyo2_1IppanDataTable)
        End Sub

        ''' <summary>
        ''' The N-prefixed properties give the raw cell without conversion, so a caller can read or
        ''' store DBNull.Value directly, which the typed properties cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                ' The value comes back exactly as stored in the DataRow, DBNull.Value included. A
                ' caller must test for it before casting.
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The value is stored as given, so passing DBNull.Value clears the cell. The
                ' DataRow indexer still checks the value against the column type.
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The typed getter has no Try block, unlike the decimal and Boolean getters further down.
        ''' Any exception from NStr reaches the caller unwrapped.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                ' The cell is read by column name and passed as an Object to NStr, which produces
                ' the String result.
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                ' This writes to the same column as NJimushoID, so the two properties are views of
                ' one cell.
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                ' The integer cell is returned boxed, or as DBNull.Value.
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Like JimushoID, this getter does not wrap conversion errors. Any exception from NInt is
        ''' seen unchanged.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                ' The Integer is boxed on assignment, and the column's own type decides whether it
                ' is accepted.
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku1X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' From this property on, each typed getter wraps its helper call in a Try. A cell that
        ''' NDec cannot convert surfaces as a StrongTypingException instead of an
        ''' InvalidCastException.
        ''' </summary>
        Public Property Fhyo2_1Kingaku1X() As Decimal
            Get
                Try
                    ' The raw cell goes through NDec, and its result is returned as Decimal.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The original exception becomes the inner exception, so the real conversion
                    ' failure stays visible. The message names the table and column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1X' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The typed setter never stores DBNull.Value. To clear the cell, assign
                ' DBNull.Value through NFhyo2_1Kingaku1X.
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku1D() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' This decimal column and the Boolean Fhyo2_1Kingaku1DKbn after it are separate columns,
        ''' so writing one leaves the other unchanged.
        ''' </summary>
        Public Property Fhyo2_1Kingaku1D() As Decimal
            Get
                Try
                    ' Same read path as the other decimal getters: the raw cell goes through NDec
                    ' by column name.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1D' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku1DKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The Boolean getters follow the decimal pattern but pass the cell through NBool. An
        ''' InvalidCastException from it is wrapped the same way.
        ''' </summary>
        Public Property Fhyo2_1Kingaku1DKbn() As Boolean
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split across two lines with &. The runtime text is
                    ' one string that names the table and column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1DKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' The Boolean is boxed into the cell, and the column type decides whether it is
                ' accepted.
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku1E() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Fhyo2_1Kingaku1E and Fhyo2_1Kingaku1EKbn are another decimal and Boolean pair, each
        ''' stored in its own column.
        ''' </summary>
        Public Property Fhyo2_1Kingaku1E() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1E' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku1EKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_1Kingaku1EKbn() As Boolean
            Get
                Try
                    ' This getter converts with NBool, wrapped in the same Try as
                    ' Fhyo2_1Kingaku1DKbn.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1EKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Writing true or false here does not change Fhyo2_1Kingaku1E.
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku1F() As Object
            Get
                ' The raw cell for the F-suffixed series starts here. Fhyo2_1Kingaku1F through
                ' Fhyo2_1Kingaku7F each map to their own column, and none of their properties
                ' reads another column.
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_1Kingaku1F() As Decimal
            Get
                Try
                    ' No value in this row is computed from another. This getter only converts its
                    ' own cell, and any totals are set by whoever fills the row.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku1F' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku1FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku2F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_1Kingaku2F() As Decimal
            Get
                Try
                    ' Each getter in the series builds its own exception message, so a failure
                    ' names the exact column that failed.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku2F' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku2FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku3F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_1Kingaku3F() As Decimal
            Get
                Try
                    ' Same NDec path as the other F-suffixed getters, read by column name through
                    ' the cached table.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku3F' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku3FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku4F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku4FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku4FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_1Kingaku4F() As Decimal
            Get
                Try
                    ' A cell that NDec cannot convert is reported as a StrongTypingException
                    ' naming Fhyo2_1Kingaku4F.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku4FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku4F' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku4FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku5F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku5FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku5FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_1Kingaku5F() As Decimal
            Get
                Try
                    ' This getter reads only Fhyo2_1Kingaku5FColumn; a change to Fhyo2_1Kingaku4F
                    ' or Fhyo2_1Kingaku6F does not affect it.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku5FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku5F' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku5FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku6F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku6FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku6FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_1Kingaku6F() As Decimal
            Get
                Try
                    ' Same pattern as the other F-suffixed getters: NDec on the raw cell, wrapped
                    ' in the Try.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku6FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku6F' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku6FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku7F() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku7FColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku7FColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_1Kingaku7F() As Decimal
            Get
                Try
                    ' Fhyo2_1Kingaku7F is the last of the F-suffixed series, and its cell is read
                    ' only through its own column.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku7FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku7F' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku7FColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiUriageRate() As Object
            Get
                ' The raw rate cell is returned as stored, possibly DBNull.Value. This lets a
                ' caller tell an empty cell apart, which the Decimal getter does not show.
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.KazeiUriageRateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property KazeiUriageRate() As Decimal
            Get
                Try
                    ' The rate is read through NDec like the amount columns. The getter returns
                    ' the stored value and does no scaling or rounding.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.KazeiUriageRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'KazeiUriageRate' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A rate set here is stored as the given Decimal, with no range check in this
                ' class.
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKazeiUriageRateKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.KazeiUriageRateKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KazeiUriageRateKbn is its own Boolean column, kept separately from KazeiUriageRate.
        ''' </summary>
        Public Property KazeiUriageRateKbn() As Boolean
            Get
                Try
                    ' Conversion goes through NBool, and a cast failure is wrapped as in the other
                    ' Boolean getters.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.KazeiUriageRateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'KazeiUriageRateKbn' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku9X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku9XColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku9XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Fhyo2_1Kingaku9X and Fhyo2_1Kingaku9D are independent decimal columns, each with its own
        ''' raw and typed accessor.
        ''' </summary>
        Public Property Fhyo2_1Kingaku9X() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku9XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9X' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku9XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo2_1Kingaku9D() As Object
            Get
                ' Returned as stored, so DBNull.Value reaches the caller unchanged.
                Return Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_1Kingaku9D() As Decimal
            Get
                Try
                    ' Read through NDec and wrapped like the other decimal getters, naming
                    ' Fhyo2_1Kingaku9D if it fails.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9D' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' This is the last column setter in the row class. A new column needs its own
                ' column property on the table and a matching raw and typed pair here.
                Me(Me.tableT_ShzVR030Fhyo2_1Ippan.Fhyo2_1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
