' Defines part of a typed DataSet with two nested tables, each derived from TypedTableBase. One
' table supplies the XML schema used to serialize it: a small wrapper type, plus the whole dataset
' schema, which is added to the caller's schema set only when no byte-identical copy is already
' registered. The other table keeps its columns in fields. Its constructors name the table and run
' InitClass between BeginInit and EndInit. InitVars looks the columns up by name again after
' deserialization or Clone, so the column properties and the typed add and find methods all read
' those fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_CALSAVOCompliance
    
    Partial Public Class dsCALSAVOCompliance
        Inherits Global.System.Data.DataSet
        
        Partial Public Class AML_CompositeRuleDetailDataTable
            Inherits Global.System.Data.TypedTableBase(Of AML_CompositeRuleDetailRow)
            
            ''' <summary>
            ''' Builds the XML schema type used when this table is serialized. The type holds a
            ''' sequence of any content from the XSD namespace, followed by diffgram content, plus
            ''' two fixed attributes that record the dataset namespace and the table type name. As a
            ''' side effect it makes sure the full dataset schema is present in xs. The returned
            ''' type is the same whether or not that schema had to be added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of XSD elements
                ' appear, including none; Lax processing validates an element only when a schema
                ' for it is known.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 is set and MaxOccurs keeps its default of 1, so exactly one diffgram
                ' element is expected after the schema content.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed attribute requires any instance document that carries it to use exactly
                ' this value, which ties the serialized table to this dataset's namespace.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "AML_CompositeRuleDetailDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema that either is found already registered in xs or is added at
                ' the end.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If xs has no schema for this target namespace there is nothing to compare
                ' against, and control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The candidate schema is written once into s1, and every registered
                        ' schema is compared against these bytes.
                        dsSchema.Write(s1)
                        ' xs.Schemas(namespace) yields every schema in the set that has this
                        ' target namespace, so several candidates may be checked in turn.
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 lets the one stream be reused for each candidate;
                            ' without it the previous candidate's bytes would remain and the
                            ' lengths would never match.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths rule out a match cheaply, before any byte
                            ' comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance one byte per step until s1 is exhausted or
                                ' a byte differs. AndAlso tests the position first, so no read is
                                ' attempted at the end. Example: two 10-byte streams that differ
                                ' at the fourth byte stop with s1.Position at 4, not 10.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already registered and the method returns without
                                ' adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit: the early Return
                        ' above, a normal end of the loop, or an exception thrown by Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no registered schema matched byte for
                ' byte. A schema with the same namespace but different content is therefore still
                ' added.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TmpAMLTOMSImportDataTable
            Inherits Global.System.Data.TypedTableBase(Of TmpAMLTOMSImportRow)
            
            ''' <summary>
            ''' The parameterless constructor fixes the table name to "TmpAMLTOMSImport" and wraps
            ''' InitClass in BeginInit and EndInit, so the table's deferred initialization finishes
            ''' at EndInit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "TmpAMLTOMSImport"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but not its columns or rows, and
            ''' InitVars is not called here. table.DataSet must not be Nothing, because the
            ''' comparisons below read it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its DataSet's value; otherwise this table is left to take the value
                ' from whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names rather than by reference, so two
                ' equivalent culture objects count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level counterpart and are copied
                ' unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The deserialization constructor: the base constructor restores the table from info,
            ''' then InitVars points the column fields at the restored columns. Without InitVars
            ''' every Column property would return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property returns the field that InitVars binds by column name, giving
            ''' typed code direct access to the DataColumn without a string lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccountCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccountCode
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other column properties, this one returns whatever InitVars last stored,
            ''' which is Nothing if the table has no column with that exact name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccountAMLARiskRatingColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccountAMLARiskRating
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PrincipalClientCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPrincipalClientCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecurityCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TransactionCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTransactionCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitsColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnits
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GrossValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnGrossValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LossesProfitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLossesProfit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentType
                End Get
            End Property
            
            ''' <summary>
            ''' The payment region flag column; AddTmpAMLTOMSImportRow fills it from a Boolean
            ''' argument.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentRegionRiskFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentRegionRiskFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentRegionCountryColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentRegionCountry
                End Get
            End Property
            
            ''' <summary>
            ''' The key-in date column; the typed add method takes it as a Date, like TranDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClientType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ProductTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnProductType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClientName
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count, which also counts rows marked Deleted until their changes are
            ''' accepted. The property is hidden from designer property grids.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default property, so table(i) returns the i-th row cast to the typed row class; an
            ''' index outside 0 to Count-1 throws from the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As TmpAMLTOMSImportRow
                Get
                    Return CType(Me.Rows(index),TmpAMLTOMSImportRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row-change events covering the four stages: before and after a change, and
            ''' before and after a delete.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpAMLTOMSImportRowChanging As TmpAMLTOMSImportRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpAMLTOMSImportRowChanged As TmpAMLTOMSImportRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpAMLTOMSImportRowDeleting As TmpAMLTOMSImportRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpAMLTOMSImportRowDeleted As TmpAMLTOMSImportRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row created elsewhere. Rows.Add rejects a row that already belongs to a
            ''' table and enforces the table's constraints.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddTmpAMLTOMSImportRow(ByVal row As TmpAMLTOMSImportRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call, taking one typed argument for every
            ''' column except qID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddTmpAMLTOMSImportRow( _
                        ByVal TranID As String,  _
                        ByVal AccountCode As String,  _
                        ByVal AccountAMLARiskRating As Boolean,  _
                        ByVal PrincipalClientCode As String,  _
                        ByVal TranDate As Date,  _
                        ByVal SecurityCode As String,  _
                        ByVal TransactionCode As String,  _
                        ByVal Units As Decimal,  _
                        ByVal GrossValue As Decimal,  _
                        ByVal Cost As Decimal,  _
                        ByVal NetValue As Decimal,  _
                        ByVal LossesProfit As Decimal,  _
                        ByVal PaymentType As String,  _
                        ByVal PaymentRegionRiskFlag As Boolean,  _
                        ByVal PaymentRegionCountry As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal ClientType As String,  _
                        ByVal ProductType As String,  _
                        ByVal ClientName As String) As TmpAMLTOMSImportRow
                ' NewRow returns a detached row that holds the table's column defaults, so nothing
                ' is visible in Rows until the Add below.
                Dim rowTmpAMLTOMSImportRow As TmpAMLTOMSImportRow = CType(Me.NewRow,TmpAMLTOMSImportRow)
                ' ItemArray assigns by position, so this 21-slot array has to follow the table's
                ' column order: qID first, then the 20 arguments. The Nothing in the first slot
                ' leaves qID with the value the new row already holds, so the caller cannot set
                ' it.
                Dim columnValuesArray() As Object = New Object() {Nothing, TranID, AccountCode, AccountAMLARiskRating, PrincipalClientCode, TranDate, SecurityCode, TransactionCode, Units, GrossValue, Cost, NetValue, LossesProfit, PaymentType, PaymentRegionRiskFlag, PaymentRegionCountry, KeyInDate, KeyInBy, ClientType, ProductType, ClientName}
                ' Assigning ItemArray converts and validates each value against its column's type;
                ' a value that cannot be stored throws before the row is attached.
                rowTmpAMLTOMSImportRow.ItemArray = columnValuesArray
                ' Constraint checks such as a duplicate primary key happen here. On success the
                ' same row object is returned, now attached and readable through Item and
                ' FindByqID.
                Me.Rows.Add(rowTmpAMLTOMSImportRow)
                Return rowTmpAMLTOMSImportRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by primary key through Rows.Find and returns Nothing when no row has
            ''' that qID. The one-element key array assumes a primary key made of a single column,
            ''' and Find throws if the table has no primary key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqID(ByVal qID As Integer) As TmpAMLTOMSImportRow
                ' The Integer key is boxed into the array Rows.Find expects, and the result is
                ' cast to the typed row.
                Return CType(Me.Rows.Find(New Object() {qID}),TmpAMLTOMSImportRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies structure but not data, creating the new object through
                ' CreateInstance so the result is this typed class. InitVars then binds the
                ' clone's fields to the clone's own columns, so they do not keep pointing at the
                ' original table's columns.
                Dim cln As TmpAMLTOMSImportDataTable = CType(MyBase.Clone,TmpAMLTOMSImportDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Overriding CreateInstance is what makes base-class operations such as Clone return
            ''' TmpAMLTOMSImportDataTable instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New TmpAMLTOMSImportDataTable()
            End Function
            
            ''' <summary>
            ''' Refreshes every cached column field by name from the live Columns collection. It
            ''' must run whenever the column objects may have been replaced, as after
            ''' deserialization and Clone, or the Column properties and typed code would use stale
            ''' or Nothing references.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' DataColumnCollection returns Nothing for a name it cannot find, so a renamed or
                ' missing column shows up later as a Nothing field rather than failing here.
                Me.columnqID = MyBase.Columns("qID")
                Me.columnTranID = MyBase.Columns("TranID")
                Me.columnAccountCode = MyBase.Columns("AccountCode")
                Me.columnAccountAMLARiskRating = MyBase.Columns("AccountAMLARiskRating")
                Me.columnPrincipalClientCode = MyBase.Columns("PrincipalClientCode")
                Me.columnTranDate = MyBase.Columns("TranDate")
                Me.columnSecurityCode = MyBase.Columns("SecurityCode")
                Me.columnTransactionCode = MyBase.Columns("TransactionCode")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnGrossValue = MyBase.Columns("GrossValue")
                Me.columnCost = MyBase.Columns("Cost")
                Me.columnNetValue = MyBase.Columns("NetValue")
                Me.columnLossesProfit = MyBase.Columns("LossesProfit")
                Me.columnPaymentType = MyBase.Columns("PaymentType")
                Me.columnPaymentRegionRiskFlag = MyBase.Columns("PaymentRegionRiskFlag")
                Me.columnPaymentRegionCountry = MyBase.Columns("PaymentRegionCountry")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnClientType = MyBase.Columns("ClientType")
                Me.columnProductType = MyBase.Columns("ProductType")
                ' The last of the 21 bindings; it matches the final slot of the value array used
                ' by AddTmpAMLTOMSImportRow.
                Me.columnClientName = MyBase.Columns("ClientName")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
