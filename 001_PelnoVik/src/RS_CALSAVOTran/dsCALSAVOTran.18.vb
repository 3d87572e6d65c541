' Continues a typed ADO.NET DataSet. It completes the row factory, row events and XML schema hook
' of one typed table, and begins a second typed table whose columns are named for personal,
' address, corporate and employer details. The base DataTable creates every row through
' NewRowFromBuilder. Each OnRow* override calls the base first and then re-raises the change as a
' typed event that carries the typed row. GetTypedTableSchema builds an open schema type for XML
' serialization and adds the data set's own schema to the caller's XmlSchemaSet unless a
' comparison finds it already there. The second table keeps one private DataColumn per column,
' exposed through read-only *Column properties, and its three constructors build it fresh, copy
' table-level settings from another table, or restore it from serialization.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVOTran
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOFundCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundCalsavoRow)
        
        ''' <summary>
        ''' Returns a detached row holding the table's default values. It belongs to no collection
        ''' until it is added to Rows. The cast holds because NewRowFromBuilder always builds
        ''' aaDORDAVIOFundCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOFundCalsavoRow() As aaDORDAVIOFundCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOFundCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table whenever it needs a row object. Returning the typed row here is
        ''' what makes every row in Rows an aaDORDAVIOFundCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOFundCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' The base table uses this type when it creates row arrays, which is why arrays returned
        ''' by Select can be cast to aaDORDAVIOFundCalsavoRow().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOFundCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base handler is called first, so handlers attached to the plain DataTable.RowChanged
        ''' event run before the typed event. The cast to aaDORDAVIOFundCalsavoRow holds because every row of
        ''' this table comes from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Every VB event has a hidden backing delegate field named after it plus "Event".
            ' Testing that field skips building the typed event arguments when no handler is
            ' attached, since RaiseEvent alone would already do nothing in that case.
            If (Not (Me.aaDORDAVIOFundCalsavoRowChangedEvent) Is Nothing) Then
                ' e.Action is passed on unchanged, so typed handlers can tell an Add from a
                ' Change, Commit or Rollback exactly as plain RowChanged handlers can.
                RaiseEvent aaDORDAVIOFundCalsavoRowChanged(Me, New aaDORDAVIOFundCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. An exception thrown by any handler, plain or typed,
        ''' propagates out of the call that made the change, which lets a handler veto an edit by
        ''' throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calling the base first keeps the DataTable's own RowChanging event ahead of the
            ' typed one, matching the order used in OnRowChanged.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOFundCalsavoRowChangingEvent) Is Nothing) Then
                ' Same pattern as OnRowChanged: the typed arguments are built only when the typed
                ' event has a subscriber.
                RaiseEvent aaDORDAVIOFundCalsavoRowChanging(Me, New aaDORDAVIOFundCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after the row has been marked Deleted. By then, reading its current values throws
        ''' DeletedRowInaccessibleException, so a typed handler that needs values must ask for
        ''' DataRowVersion.Original where that version exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOFundCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundCalsavoRowDeleted(Me, New aaDORDAVIOFundCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the delete takes effect, while the row's current values can still be read.
        ''' It is the last point at which handlers see them without asking for a specific version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOFundCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFundCalsavoRowDeleting(Me, New aaDORDAVIOFundCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFundCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table outright instead of marking it Deleted, so no
        ''' pending delete is left for AcceptChanges or a data adapter update. Call Delete on the
        ''' row when such a pending delete is needed. Passing a row that is not in this table makes
        ''' Remove throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOFundCalsavoRow(ByVal row As aaDORDAVIOFundCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSchemaProviderAttribute refers to a shared method by this name, and the serializer
        ''' calls it with the schema set it is building. The method has two jobs: return the complex
        ''' type that stands for this table, and add the data set's schema to xs unless the
        ''' comparison below finds an equal copy already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned type holds only two wildcards and two fixed attributes. No column is
            ' described here, because the column layout belongs to the data set schema that ends
            ' up in xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway data set instance is created only to read its Namespace and its
            ' serializable schema. No rows are involved.
            Dim ds As dsCALSAVOTran = New dsCALSAVOTran()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits any number of elements, zero included, from the XML Schema
            ' namespace, which is where an inline schema travels. Decimal.MaxValue is how
            ' XmlSchemaParticle expresses maxOccurs unbounded.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content when a matching schema is known and skips
            ' it otherwise, so unfamiliar inline content does not fail validation.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one element from the diffgram namespace. MaxOccurs is
            ' left at its default of 1, so exactly one is allowed. A diffgram carries current and
            ' original row versions together with row state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed "namespace" and "tableTypeName" attributes tie the payload to this data
            ' set namespace and to aaDORDAVIOFundCalsavoDataTable. Renaming the table or changing the data
            ' set namespace changes the published contract.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOFundCalsavoDataTable"
            type.Attributes.Add(attribute2)
            ' The sequence becomes the type's content model once both items are in it. The order
            ' any1 then any2 means an optional inline schema may come before the single diffgram
            ' element.
            type.Particle = sequence
            ' GetSchemaSerializable yields the whole data set's schema. Its TargetNamespace is the
            ' key used to look for copies already present in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set has nothing under that namespace, the comparison is skipped and the
            ' schema is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both streams are created before the Try so that the Finally can close them
                ' whichever way the method leaves, including the early Return inside the loop.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set's schema is serialized once into s1, which then serves as the
                    ' reference for every candidate.
                    dsSchema.Write(s1)
                    ' xs.Schemas(namespace) returns every schema in the set with that target
                    ' namespace. Each one is serialized and compared in turn until one counts as a
                    ' match.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before the next candidate is written, so bytes
                        ' left over from a longer earlier candidate cannot linger at its end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is checked first because streams of different lengths
                        ' cannot match. For example, a 2,048-byte s1 against a 2,050-byte
                        ' candidate moves on without reading a single byte.
                        If (s1.Length = s2.Length) Then
                            ' Both positions must be rewound because writing left them at the end.
                            ' Without the rewind, s1 would already sit at its end, the loop would
                            ' not run, and the check below would report a match for any candidate
                            ' of equal length.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' AndAlso tests for the end of s1 before reading, and each pass's
                            ' ReadByte calls advance both streams together. With two 3-byte
                            ' streams whose bytes agree, three passes leave s1.Position at 3 and
                            ' the loop stops on the end test. If the first bytes differ, the loop
                            ' stops after one read with s1.Position at 1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match: the schema counts as
                            ' already present, so the type is returned and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing both memory streams here covers the normal path, the early Return
                    ' and any exception thrown by Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate ended in a match. Adding the
            ' data set's schema here is the only change this method makes to xs.
            xs.Add(dsSchema)
            ' The same type object is returned on both paths. The paths differ only in whether xs
            ' gained a schema.
            Return type
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOAmlaPrincipalCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOAmlaPrincipalCalsavoRow)
        
        ''' <summary>
        ''' One private field per column. The *Column properties below return these fields as they
        ''' are, so after the Friend constructor alone, which assigns none of them, every such
        ''' property returns Nothing.
        ''' </summary>
        Private columnPrincipal As Global.System.Data.DataColumn
        
        Private columnPrincipalType As Global.System.Data.DataColumn
        
        Private columnSalutation As Global.System.Data.DataColumn
        
        Private columnSurname As Global.System.Data.DataColumn
        
        Private columnFirstname As Global.System.Data.DataColumn
        
        Private columnOthername As Global.System.Data.DataColumn

        Private columnGender As Global.System.Data.DataColumn
        
        Private columnMaritalStatus As Global.System.Data.DataColumn
        
        Private columnRace As Global.System.Data.DataColumn
        
        Private columnNationality As Global.System.Data.DataColumn
        
        Private columnDateOfBirth As Global.System.Data.DataColumn
        
        Private columnReligion As Global.System.Data.DataColumn
        
        Private columnAnnualIncome As Global.System.Data.DataColumn
        
        Private columnSourceOfIncome As Global.System.Data.DataColumn
        
        Private columnICNumber As Global.System.Data.DataColumn
        
        Private columnOccupation As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnMobile As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Address, PostCode, City, State and Country form one address block, and the Mailing*
        ''' fields form a second, parallel block. Each is its own column, so a row can hold both
        ''' sets with different values.
        ''' </summary>
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnMailingAddress As Global.System.Data.DataColumn
        
        Private columnMailingPostCode As Global.System.Data.DataColumn
        
        Private columnMailingCity As Global.System.Data.DataColumn
        
        Private columnMailingState As Global.System.Data.DataColumn
        
        Private columnMailingCountry As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The fields from ComRegNo through IncomeTaxNumber are separate columns in the same table
        ''' as the individual name fields, so one row shape carries both groups.
        ''' </summary>
        Private columnComRegNo As Global.System.Data.DataColumn
        
        Private columnCorporateName As Global.System.Data.DataColumn
        
        Private columnEntityType As Global.System.Data.DataColumn
        
        Private columnNatureOfBusiness As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnInceptionDate As Global.System.Data.DataColumn
        
        Private columnCorporateStatus As Global.System.Data.DataColumn
        
        Private columnCorporateIncomeSource As Global.System.Data.DataColumn
        
        Private columnIncomeTaxNumber As Global.System.Data.DataColumn
        
        Private columnRisk As Global.System.Data.DataColumn
        
        Private columnRelevantLegalName As Global.System.Data.DataColumn
        
        Private columnBirthTown As Global.System.Data.DataColumn
        
        Private columnBirthCountry As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Employer* fields form a third address-like block alongside the residential and
        ''' mailing ones. Its postcode field is spelt Postcode, unlike PostCode and MailingPostCode,
        ''' and the matching property keeps that spelling.
        ''' </summary>
        Private columnEmployerName As Global.System.Data.DataColumn
        
        Private columnEmployerNatureOfBusiness As Global.System.Data.DataColumn
        
        Private columnEmployerBusinessDetails As Global.System.Data.DataColumn
        
        Private columnEmployerBusinessAddress As Global.System.Data.DataColumn
        
        Private columnEmployerPostcode As Global.System.Data.DataColumn
        
        Private columnEmployerCountry As Global.System.Data.DataColumn
        
        Private columnEmployerState As Global.System.Data.DataColumn
        
        Private columnEmployerCity As Global.System.Data.DataColumn
        
        Private columnEmployerDesignation As Global.System.Data.DataColumn
        
        Private columnEmployerYearEmployed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty table named "aaDORDAVIOAmlaPrincipalCalsavo". The name is set before InitClass
        ''' runs. BeginInit and EndInit bracket InitClass so the setup counts as one
        ''' ISupportInitialize initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The settings of this instance come from InitClass, not from another table, unlike
            ' the Friend constructor below.
            MyBase.New
            Me.TableName = "aaDORDAVIOAmlaPrincipalCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from table, not its columns or rows. table must belong
        ''' to a DataSet, because every comparison reads table.DataSet and a table without one turns
        ''' that read into a null reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when table overrides its data
            ' set's value. Matching values are left alone so that this table keeps inheriting them
            ' from whichever data set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name. For example,
            ' en-US against en-US counts as equal and nothing is copied, while en-GB on the table
            ' against en-US on the data set copies table.Locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' data set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when a serialized table is read back. The base constructor restores the table from
        ''' info, but the private column fields are ordinary instance fields that it does not fill,
        ''' and InitVars runs only once the base has finished.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each *Column property hands out the DataColumn object, not a value. Using it as
        ''' row(column) avoids a lookup by name, and it can feed Columns.IndexOf or a relation. The
        ''' object belongs to this table, so a row of another table rejects it with an
        ''' ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrincipalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrincipalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipalType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SalutationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalutation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FirstnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OthernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaritalStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaritalStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NationalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationality
            End Get
        End Property
        
        ''' <summary>
        ''' Like the others, this returns the column object only. Its DataType is whatever the
        ''' table's setup gave it, so read DateOfBirthColumn.DataType before assuming a date type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateOfBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReligionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReligion
            End Get
        End Property
        
        ''' <summary>
        ''' Check AnnualIncomeColumn.DataType before doing arithmetic on values read through it.
        ''' Nothing in these properties converts values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AnnualIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnualIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceOfIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceOfIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ICNumberColumn() As Global.System.Data.DataColumn
            Get
                ' Select and DataView filter strings refer to the ColumnName, which need not equal
                ' this property's name. Read ICNumberColumn.ColumnName when building an expression
                ' from code.
                Return Me.columnICNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OccupationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOccupation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailingAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailingPostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailingCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailingStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MailingCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComRegNoColumn() As Global.System.Data.DataColumn
            Get
                ' Reading the property while the field is unset gives Nothing, not an empty
                ' column. Using that Nothing in a row indexer fails at the call site.
                Return Me.columnComRegNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CorporateNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorporateName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EntityTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NatureOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNatureOfBusiness
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InceptionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInceptionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CorporateStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorporateStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CorporateIncomeSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorporateIncomeSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IncomeTaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncomeTaxNumber
            End Get
        End Property
        
        ''' <summary>
        ''' Like every property here, this is read-only. Replacing the column would mean changing
        ''' the table's Columns collection, not this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RiskColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRisk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RelevantLegalNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelevantLegalName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BirthTownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BirthCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerNatureOfBusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerNatureOfBusiness
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerBusinessDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerBusinessDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerBusinessAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerBusinessAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerPostcodeColumn() As Global.System.Data.DataColumn
            Get
                ' Spelt Postcode, unlike PostCodeColumn and MailingPostCodeColumn. Code that picks
                ' a property by building its name from a string must use this exact casing.
                Return Me.columnEmployerPostcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerDesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerDesignation
            End Get
        End Property
        
        ''' <summary>
        ''' A new column needs a field, a property like this one, and code that assigns the field.
        ''' None of the constructors shown here assigns a column field directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployerYearEmployedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerYearEmployed
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
