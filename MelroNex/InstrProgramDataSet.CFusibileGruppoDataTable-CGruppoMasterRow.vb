' Two pieces of the typed dataset live here. The first builds the XML schema type that describes
' the CFusibileGruppo table. The second is the strongly typed row for the CGruppoMaster table.
' GetTypedTableSchema returns a complex type made of an open run of XML Schema content followed by
' one diffgram element, stamped with fixed namespace and table-name attributes. As a side effect,
' it registers the dataset's own schema in the caller's schema set unless a byte-identical copy is
' already registered under the same target namespace. The row's constructor caches its owning
' table once, and every typed property and null helper then reaches its cell through that table's
' column objects.
Imports MelroNex.Utility
Imports MelroNex.LogUtilities
Imports MelroNex.Formattazione
Imports System.Xml.Serialization
Imports System.IO
Imports MelroNex.BasicsTools

Partial Public Class InstrProgramDataSet
    Inherits DataSet

    Partial Public Class CFusibileGruppoDataTable
        Inherits TypedTableBase(Of CFusibileGruppoRow)

        ''' <summary>
        ''' Returns the same complex type on every path; the only difference between paths is
        ''' whether the dataset schema gets added to xs. This lets several typed tables from one
        ''' dataset call it against the same set, with the dataset schema added only once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance, used only to read its Namespace and to produce its
            ' serializable schema further down.
            Dim ds As InstrProgramDataSet = New InstrProgramDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits any elements from the XML Schema namespace, so an inline
            ' schema can travel with the table data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes this wildcard optional and
            ' unbounded. Lax processing validates matched elements only when a schema for them is
            ' known and skips the rest.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard is the diffgram payload. MinOccurs 1 with the default MaxOccurs
            ' of 1 requires exactly one such element after the schema content.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A fixed attribute carrying the dataset namespace, so a consumer of the schema can
            ' tie this type back to InstrProgramDataSet.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixed to the table class name, so the schema identifies which typed table the
            ' content belongs to.
            attribute2.FixedValue = "CFusibileGruppoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Produces the full dataset schema, which is either matched against schemas already in
            ' xs or added to xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable()
            ' The byte comparison below runs only when xs already holds at least one schema for
            ' this target namespace; otherwise control falls straight to the Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the dataset schema, written once, and s2 is reused as a scratch buffer
                ' for each candidate schema in turn.
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Walks every schema xs holds for this target namespace; several can share a
                    ' namespace, so each is compared separately.
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator()
                    Do While schemas.MoveNext()
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 discards the previous candidate's bytes, so the length and
                        ' byte checks see only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A cheap length test skips the byte scan. For example, a 480-byte
                        ' candidate is never scanned against a 500-byte s1.
                        If (s1.Length = s2.Length) Then
                            ' Both streams sit at their end after being written, so they are
                            ' rewound before reading.
                            s1.Position = 0
                            s2.Position = 0
                            ' Reads the two streams in lockstep and stops at the first pair of
                            ' differing bytes or when s1 is exhausted. Because the lengths are
                            ' equal, s2 cannot run out first.
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte() = s2.ReadByte()))
                            Loop
                            ' When s1 has been read to its end, the candidate is taken as
                            ' identical. The type is returned early and dsSchema is not added a
                            ' second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs had nothing for this namespace or no candidate matched, so the
            ' dataset schema is registered here exactly once per such call.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class CGruppoMasterRow
        Inherits DataRow

        ''' <summary>
        ''' Rows are created through a DataRowBuilder, which only the table side supplies, hence the
        ''' Friend constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table cast to its typed class, so every accessor below can use its
            ' column properties without casting again. The CType fails if the row belongs to any
            ' other table type.
            Me.tableCGruppoMaster = CType(Me.Table, CGruppoMasterDataTable)
        End Sub

        ''' <summary>
        ''' Unlike the other columns, IDGruppo has no try/catch. A DBNull value surfaces as a raw
        ''' InvalidCastException from CType, not as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDGruppo() As Integer
            Get
                Return CType(Me(Me.tableCGruppoMaster.IDGruppoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                ' Assigning through the DataRow indexer goes through the normal DataRow machinery,
                ' so the row is marked as modified like any other edit.
                Me(Me.tableCGruppoMaster.IDGruppoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDImpianto() As Integer
            Get
                ' The pattern used by every remaining scalar property: read the cell, and if it
                ' holds DBNull, CType fails with InvalidCastException.
                Try
                    Return CType(Me(Me.tableCGruppoMaster.IDImpiantoColumn), Integer)
                Catch e As InvalidCastException
                    ' The Italian message says the column's value is DBNull. The original
                    ' InvalidCastException is kept as the inner exception.
                    Throw New StrongTypingException("Il valore della colonna 'IDImpianto' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The setter takes a plain Integer and cannot write DBNull; SetIDImpiantoNull is
                ' the only way to clear this cell.
                Me(Me.tableCGruppoMaster.IDImpiantoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_NomeGruppo() As String
            Get
                ' CType of a DBNull cell to String also throws InvalidCastException in Visual
                ' Basic, so string columns are wrapped the same way as numeric ones.
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_NomeGruppoColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_NomeGruppo' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assigning Nothing here stores a null reference through the indexer rather than
                ' calling Setm_NomeGruppoNull. Setm_NomeGruppoNull is the explicit way to store
                ' DBNull.
                Me(Me.tableCGruppoMaster.m_NomeGruppoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' m_Modulo01 through m_Modulo15 are fifteen parallel Short columns. Each accessor touches
        ''' only its own column, so they can be filled or cleared independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo01() As Short
            Get
                Try
                    ' Only InvalidCastException is translated. Any other exception raised while
                    ' reading or converting the cell passes to the caller unchanged.
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo01Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo01' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                ' The Short parameter bounds what callers can pass to -32768 through 32767 before
                ' the value reaches the row.
                Me(Me.tableCGruppoMaster.m_Modulo01Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo02() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo02Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo02' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo02Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo03() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo03Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo03' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo03Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo04() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo04Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo04' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo04Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read/wrap/write pattern as the other module columns, bound to the fifth module
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo05() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo05Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo05' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo05Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo06() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo06Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo06' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo06Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo07() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo07Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo07' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo07Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo08() As Short
            Get
                Try
                    ' Same read/wrap/write pattern as the other module columns, bound to the
                    ' eighth module column.
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo08Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo08' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo08Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo09() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo09Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo09' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo09Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo10() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo10Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo10' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo10Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo11() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo11Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo11' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo12() As Short
            Get
                Try
                    ' Same read/wrap/write pattern as the other module columns, bound to the
                    ' twelfth module column.
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo12Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo12' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo12Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo13() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo13Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo13' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo13Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo14() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo14Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo14' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo14Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_Modulo15() As Short
            Get
                Try
                    ' The last of the fifteen module columns; any new module column would need its
                    ' own property plus a matching Is/Set null pair.
                    Return CType(Me(Me.tableCGruppoMaster.m_Modulo15Column), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_Modulo15' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_Modulo15Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_TipoImpianto() As Short
            Get
                Try
                    ' m_TipoImpianto and m_TipoComunicazione are stored as raw Shorts. Nothing in
                    ' this row class restricts them to particular values.
                    Return CType(Me(Me.tableCGruppoMaster.m_TipoImpiantoColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_TipoImpianto' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_TipoImpiantoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_TipoComunicazione() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_TipoComunicazioneColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_TipoComunicazione' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_TipoComunicazioneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_NetworkAdd() As Short
            Get
                Try
                    ' The three address columns that follow are independent Short cells. The row
                    ' class does not keep them consistent with each other.
                    Return CType(Me(Me.tableCGruppoMaster.m_NetworkAddColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_NetworkAdd' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_NetworkAddColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_NextNetworkAdd() As Short
            Get
                Try
                    Return CType(Me(Me.tableCGruppoMaster.m_NextNetworkAddColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_NextNetworkAdd' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_NextNetworkAddColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_StartNetworkAdd() As Short
            Get
                Try
                    ' Same wrapping as the other address columns. A DBNull start address is
                    ' reported as a StrongTypingException naming m_StartNetworkAdd.
                    Return CType(Me(Me.tableCGruppoMaster.m_StartNetworkAddColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_StartNetworkAdd' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableCGruppoMaster.m_StartNetworkAddColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property m_TelephoneNumber() As String
            Get
                Try
                    ' The telephone column is kept as a String, so it is stored exactly as
                    ' assigned with no numeric conversion.
                    Return CType(Me(Me.tableCGruppoMaster.m_TelephoneNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Il valore della colonna 'm_TelephoneNumber' nella tabella 'CGruppoMaster' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableCGruppoMaster.m_TelephoneNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Navigates the data relation registered on the table under the name
        ''' ListaImpiantiCGruppoVMU, rather than reading a column directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CListaImpiantiRow() As CListaImpiantiRow
            Get
                ' GetParentRow returns Nothing when no parent row matches the relation's key, so
                ' callers must handle a missing parent.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ListaImpiantiCGruppoVMU")), CListaImpiantiRow)
            End Get
            Set(ByVal value As CListaImpiantiRow)
                ' SetParentRow copies the parent's key values into this row's child-side columns
                ' of the relation, changing which parent the row points to.
                Me.SetParentRow(value, Me.Table.ParentRelations("ListaImpiantiCGruppoVMU"))
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null helper checks its cell for DBNull without a cast, so callers can test it
        ''' before reading the typed property and avoid the StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsIDImpiantoNull() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.IDImpiantoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetIDImpiantoNull()
            ' Convert.DBNull is the DBNull value. Storing it directly is the only way to clear a
            ' value-typed column, because the typed setters accept only real values.
            Me(Me.tableCGruppoMaster.IDImpiantoColumn) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_NomeGruppoNull() As Boolean
            ' For the string column, the check detects DBNull only; an empty string or a stored
            ' null reference is reported as not null.
            Return Me.IsNull(Me.tableCGruppoMaster.m_NomeGruppoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_NomeGruppoNull()
            ' Clearing the name makes any later read of m_NomeGruppo throw until a value is
            ' assigned again.
            Me(Me.tableCGruppoMaster.m_NomeGruppoColumn) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo01Null() As Boolean
            ' The fifteen module null checks and setters follow, in pairs, each bound only to its
            ' own column.
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo01Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo01Null()
            Me(Me.tableCGruppoMaster.m_Modulo01Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo02Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo02Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo02Null()
            Me(Me.tableCGruppoMaster.m_Modulo02Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo03Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo03Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo03Null()
            Me(Me.tableCGruppoMaster.m_Modulo03Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo04Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo04Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo04Null()
            Me(Me.tableCGruppoMaster.m_Modulo04Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo05Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo05Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo05Null()
            ' Clears only the fifth module column; the other module columns keep their values.
            Me(Me.tableCGruppoMaster.m_Modulo05Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo06Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo06Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo06Null()
            Me(Me.tableCGruppoMaster.m_Modulo06Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo07Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo07Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo07Null()
            Me(Me.tableCGruppoMaster.m_Modulo07Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo08Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo08Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo08Null()
            Me(Me.tableCGruppoMaster.m_Modulo08Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo09Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo09Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo09Null()
            Me(Me.tableCGruppoMaster.m_Modulo09Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo10Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo10Null()
            ' Clears only the tenth module column; reading m_Modulo10 afterward throws
            ' StrongTypingException.
            Me(Me.tableCGruppoMaster.m_Modulo10Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo11Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo11Null()
            Me(Me.tableCGruppoMaster.m_Modulo11Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo12Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo12Null()
            Me(Me.tableCGruppoMaster.m_Modulo12Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo13Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo13Null()
            Me(Me.tableCGruppoMaster.m_Modulo13Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo14Null() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo14Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo14Null()
            Me(Me.tableCGruppoMaster.m_Modulo14Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_Modulo15Null() As Boolean
            ' Last module null check; a true result means reading m_Modulo15 would throw.
            Return Me.IsNull(Me.tableCGruppoMaster.m_Modulo15Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_Modulo15Null()
            Me(Me.tableCGruppoMaster.m_Modulo15Column) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_TipoImpiantoNull() As Boolean
            ' The type column's check lets callers fall back to a default before reading
            ' m_TipoImpianto.
            Return Me.IsNull(Me.tableCGruppoMaster.m_TipoImpiantoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_TipoImpiantoNull()
            Me(Me.tableCGruppoMaster.m_TipoImpiantoColumn) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_TipoComunicazioneNull() As Boolean
            Return Me.IsNull(Me.tableCGruppoMaster.m_TipoComunicazioneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_TipoComunicazioneNull()
            ' After this call, m_TipoComunicazione reads throw until a new Short is assigned.
            Me(Me.tableCGruppoMaster.m_TipoComunicazioneColumn) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_NetworkAddNull() As Boolean
            ' Tests the network address cell for DBNull before any Short read of it.
            Return Me.IsNull(Me.tableCGruppoMaster.m_NetworkAddColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setm_NetworkAddNull()
            ' Stores DBNull in the network address cell; the other address columns are left as
            ' they are.
            Me(Me.tableCGruppoMaster.m_NetworkAddColumn) = System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ism_NextNetworkAddNull() As Boolean
            ' Reports whether the next address cell holds DBNull, without converting it to Short.
            Return Me.IsNull(Me.tableCGruppoMaster.m_NextNetworkAddColumn)
        End Function

    End Class

End Class
