' Defines a strongly typed table of counterparty records keyed by CounterPartyCode, with 22
' columns of tax, contact and address data plus who entered each record and when. InitClass builds
' the schema. InitVars later looks the columns up again by name and stores them in the column
' fields, after Clone and after deserialization. All row creation goes through NewRow, which calls
' NewRowFromBuilder, so every row is an aaAAAEInvoiceCounterPartyCalsavoRow and the casts in this
' class hold. The positional Add overload depends on the column order set in InitClass. The three
' OnRow overrides re-raise the base row events with typed arguments.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaAAAEInvoiceCounterPartyCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaAAAEInvoiceCounterPartyCalsavoRow)
            
            ''' <summary>
            ''' Builds an empty table that takes its name, prefix, capacity and, where they differ,
            ''' its case, locale and namespace settings from another table. It copies no columns and
            ''' no rows. The source table must belong to a DataSet, because table.DataSet is read
            ''' without a check and a table with no DataSet throws a NullReferenceException here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when it differs from the owning DataSet's
                ' setting. Setting it explicitly would fix the value on this table, so a later
                ' change to the DataSet setting would no longer reach it.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' The locales are compared by culture name. A source in en-US inside an en-US
                ' DataSet copies nothing, while a source in fr-FR inside that DataSet copies its
                ' locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace follows the same rule: it is set only when it differs, so an
                ' inherited namespace is not frozen onto this table.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity have no DataSet-level default to inherit, so they are
                ' always copied.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The deserialization constructor. The base restores the columns, rows and constraints
            ''' from the stream, but the column fields in this class stay empty until InitVars finds
            ''' the restored columns by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Without this call, every ...Column property would return Nothing on a
                ' deserialized table.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each ...Column property below returns the cached DataColumn field. These fields
            ''' match the table's real columns only after InitClass or InitVars has run, so any new
            ''' column needs a field, a property, an InitClass entry and an InitVars entry.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CounterPartyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCounterPartyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CounterPartyNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCounterPartyName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TINColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTIN
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RegistrationNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRegistrationNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SSTNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSSTNo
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
            Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAddress1
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAddress2
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PostalCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPostalCode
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
            Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTel
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MSICCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMSICCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClassficationCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClassficationCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TaxTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTaxType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IdentityTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIdentityType
                End Get
            End Property
            
            ''' <summary>
            ''' The column is named qBankAccNo, and that exact name is used for the column lookup in
            ''' InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' EinvoiceFlag is the only Integer column and, unlike the others, never gets
            ''' AllowDBNull set to false in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EinvoiceFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEinvoiceFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is the only Date column. The typed Add overload passes it as a Date, and
            ''' InitClass makes it non-null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows that are marked Deleted but not yet accepted. After
            ''' row.Delete() on one of three added rows, Count stays 3 until AcceptChanges removes
            ''' it.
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
            ''' Reads by position in Rows, so a negative index or one at or above Count throws
            ''' IndexOutOfRangeException. The cast cannot fail, because NewRowFromBuilder creates
            ''' every row as this type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaAAAEInvoiceCounterPartyCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaAAAEInvoiceCounterPartyCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised by OnRowChanging, before a change to a row is applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaAAAEInvoiceCounterPartyCalsavoRowChanging As aaAAAEInvoiceCounterPartyCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowChanged, after a change to a row has been applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaAAAEInvoiceCounterPartyCalsavoRowChanged As aaAAAEInvoiceCounterPartyCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted, once a row has been deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaAAAEInvoiceCounterPartyCalsavoRowDeleted As aaAAAEInvoiceCounterPartyCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from NewaaAAAEInvoiceCounterPartyCalsavoRow on this table; a row from
            ''' another table is rejected. Adding enforces the key and null rules set in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaAAAEInvoiceCounterPartyCalsavoRow(ByVal row As aaAAAEInvoiceCounterPartyCalsavoRow)
                ' If Add throws for a duplicate CounterPartyCode or a null in a non-null column,
                ' the row stays detached and the table is unchanged.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call and returns the row it added. The parameters must
            ''' arrive in the column order of InitClass, because they are assigned by position and
            ''' not by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaAAAEInvoiceCounterPartyCalsavoRow(ByVal CounterPartyCode As String, ByVal CounterPartyName As String, ByVal TIN As String, ByVal RegistrationNo As String, ByVal SSTNo As String, ByVal Email As String, ByVal Address As String, ByVal Address1 As String, ByVal Address2 As String, ByVal PostalCode As String, ByVal City As String, ByVal State As String, ByVal Country As String, ByVal Tel As String, ByVal MSICCode As String, ByVal ClassficationCode As String, ByVal TaxType As String, ByVal IdentityType As String, ByVal qBankAccNo As String, ByVal EinvoiceFlag As Integer, ByVal KeyInBy As String, ByVal KeyInDate As Date) As aaAAAEInvoiceCounterPartyCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so this cast always succeeds.
                Dim rowaaAAAEInvoiceCounterPartyCalsavoRow As aaAAAEInvoiceCounterPartyCalsavoRow = CType(Me.NewRow,aaAAAEInvoiceCounterPartyCalsavoRow)
                ' The array position decides the column. CounterPartyCode goes to index 0,
                ' EinvoiceFlag to index 19 and KeyInDate to index 21. Swapping two string
                ' arguments puts each value in the wrong column without any error.
                Dim columnValuesArray() As Object = New Object() {CounterPartyCode, CounterPartyName, TIN, RegistrationNo, SSTNo, Email, Address, Address1, Address2, PostalCode, City, State, Country, Tel, MSICCode, ClassficationCode, TaxType, IdentityType, qBankAccNo, EinvoiceFlag, KeyInBy, KeyInDate}
                ' A value longer than its column's MaxLength fails here with an ArgumentException,
                ' before anything is added. A 31-character CounterPartyCode fails against its
                ' limit of 30.
                rowaaAAAEInvoiceCounterPartyCalsavoRow.ItemArray = columnValuesArray
                ' A string argument of Nothing does not meet the non-null rule, so Add throws, the
                ' row is not returned and the table is unchanged.
                Me.Rows.Add(rowaaAAAEInvoiceCounterPartyCalsavoRow)
                Return rowaaAAAEInvoiceCounterPartyCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByCounterPartyCode(ByVal CounterPartyCode As String) As aaAAAEInvoiceCounterPartyCalsavoRow
                ' Searches by the primary key set in InitClass and returns Nothing when no row has
                ' that code. The match follows the table's CaseSensitive setting: with it off,
                ' "abc" finds a row keyed "ABC".
                Return CType(Me.Rows.Find(New Object() {CounterPartyCode}),aaAAAEInvoiceCounterPartyCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but no rows, and it creates the new table
                ' through CreateInstance, which is why the cast to this type holds.
                Dim cln As aaAAAEInvoiceCounterPartyCalsavoDataTable = CType(MyBase.Clone,aaAAAEInvoiceCounterPartyCalsavoDataTable)
                ' Looks the clone's own columns up by name, so its ...Column properties point at
                ' the clone's columns and not at columns of this table.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base class create copies of this type rather than a plain DataTable.
                ' Clone and the base copy paths depend on this.
                Return New aaAAAEInvoiceCounterPartyCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by exact column name and returns Nothing if that column is
                ' absent. A column renamed in InitClass must be renamed here too, or its property
                ' will return Nothing after a clone or deserialization.
                Me.columnCounterPartyCode = MyBase.Columns("CounterPartyCode")
                Me.columnCounterPartyName = MyBase.Columns("CounterPartyName")
                Me.columnTIN = MyBase.Columns("TIN")
                Me.columnRegistrationNo = MyBase.Columns("RegistrationNo")
                Me.columnSSTNo = MyBase.Columns("SSTNo")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnAddress = MyBase.Columns("Address")
                Me.columnAddress1 = MyBase.Columns("Address1")
                Me.columnAddress2 = MyBase.Columns("Address2")
                Me.columnPostalCode = MyBase.Columns("PostalCode")
                Me.columnCity = MyBase.Columns("City")
                Me.columnState = MyBase.Columns("State")
                Me.columnCountry = MyBase.Columns("Country")
                Me.columnTel = MyBase.Columns("Tel")
                Me.columnMSICCode = MyBase.Columns("MSICCode")
                Me.columnClassficationCode = MyBase.Columns("ClassficationCode")
                Me.columnTaxType = MyBase.Columns("TaxType")
                Me.columnIdentityType = MyBase.Columns("IdentityType")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnEinvoiceFlag = MyBase.Columns("EinvoiceFlag")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            End Sub
            
            ''' <summary>
            ''' Defines the full schema: 22 columns in a fixed order, the primary key and the
            ''' per-column null and length rules. The order here is the order
            ''' AddaaAAAEInvoiceCounterPartyCalsavoRow relies on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The arguments are name, type, no expression (so the value is stored, not
                ' computed) and MappingType.Element, which writes the column as an XML element
                ' when serialized.
                Me.columnCounterPartyCode = New Global.System.Data.DataColumn("CounterPartyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCounterPartyCode)
                Me.columnCounterPartyName = New Global.System.Data.DataColumn("CounterPartyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCounterPartyName)
                Me.columnTIN = New Global.System.Data.DataColumn("TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTIN)
                Me.columnRegistrationNo = New Global.System.Data.DataColumn("RegistrationNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRegistrationNo)
                Me.columnSSTNo = New Global.System.Data.DataColumn("SSTNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSSTNo)
                Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress)
                Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress1)
                Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAddress2)
                Me.columnPostalCode = New Global.System.Data.DataColumn("PostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPostalCode)
                Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCity)
                Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnState)
                Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCountry)
                Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTel)
                Me.columnMSICCode = New Global.System.Data.DataColumn("MSICCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMSICCode)
                Me.columnClassficationCode = New Global.System.Data.DataColumn("ClassficationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClassficationCode)
                Me.columnTaxType = New Global.System.Data.DataColumn("TaxType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxType)
                Me.columnIdentityType = New Global.System.Data.DataColumn("IdentityType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIdentityType)
                Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                ' EinvoiceFlag has no MaxLength because it is not a string. Since AllowDBNull is
                ' never set to false for it, it may hold DBNull.
                Me.columnEinvoiceFlag = New Global.System.Data.DataColumn("EinvoiceFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEinvoiceFlag)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                ' The final true makes this constraint the table's primary key, on
                ' CounterPartyCode alone. FindByCounterPartyCode depends on it, and a second row
                ' with the same code fails when added.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCounterPartyCode}, true))
                ' All columns except EinvoiceFlag reject nulls. A row built with
                ' NewaaAAAEInvoiceCounterPartyCalsavoRow must have every one of them set before it
                ' is added.
                Me.columnCounterPartyCode.AllowDBNull = false
                Me.columnCounterPartyCode.Unique = true
                ' MaxLength is checked whenever a value is set, not at Add. Writing an
                ' 11-character string to MSICCode, whose limit is 10, throws straight away.
                Me.columnCounterPartyCode.MaxLength = 30
                Me.columnCounterPartyName.AllowDBNull = false
                Me.columnCounterPartyName.MaxLength = 300
                Me.columnTIN.AllowDBNull = false
                Me.columnTIN.MaxLength = 50
                Me.columnRegistrationNo.AllowDBNull = false
                Me.columnRegistrationNo.MaxLength = 50
                Me.columnSSTNo.AllowDBNull = false
                Me.columnSSTNo.MaxLength = 50
                Me.columnEmail.AllowDBNull = false
                Me.columnEmail.MaxLength = 300
                Me.columnAddress.AllowDBNull = false
                Me.columnAddress.MaxLength = 300
                Me.columnAddress1.AllowDBNull = false
                Me.columnAddress1.MaxLength = 300
                Me.columnAddress2.AllowDBNull = false
                Me.columnAddress2.MaxLength = 300
                Me.columnPostalCode.AllowDBNull = false
                Me.columnPostalCode.MaxLength = 50
                Me.columnCity.AllowDBNull = false
                Me.columnCity.MaxLength = 50
                Me.columnState.AllowDBNull = false
                Me.columnState.MaxLength = 50
                Me.columnCountry.AllowDBNull = false
                Me.columnCountry.MaxLength = 50
                Me.columnTel.AllowDBNull = false
                Me.columnTel.MaxLength = 30
                Me.columnMSICCode.AllowDBNull = false
                Me.columnMSICCode.MaxLength = 10
                Me.columnClassficationCode.AllowDBNull = false
                Me.columnClassficationCode.MaxLength = 300
                Me.columnTaxType.AllowDBNull = false
                Me.columnTaxType.MaxLength = 10
                Me.columnIdentityType.AllowDBNull = false
                Me.columnIdentityType.MaxLength = 20
                Me.columnqBankAccNo.AllowDBNull = false
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 30
                ' KeyInDate has no length limit because it is a Date. It still must hold a value
                ' before the row can be added.
                Me.columnKeyInDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' The returned row is detached. It follows this table's schema but is not in Rows, and
            ''' no key or null checks apply until it is passed to
            ''' AddaaAAAEInvoiceCounterPartyCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaAAAEInvoiceCounterPartyCalsavoRow() As aaAAAEInvoiceCounterPartyCalsavoRow
                ' Once the row is filled in, pass it to AddaaAAAEInvoiceCounterPartyCalsavoRow.
                ' Discarding it leaves the table unchanged.
                Return CType(Me.NewRow,aaAAAEInvoiceCounterPartyCalsavoRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this method. Returning the typed row here is what lets every cast to
            ''' aaAAAEInvoiceCounterPartyCalsavoRow in this class succeed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaAAAEInvoiceCounterPartyCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type it holds, so row arrays it builds are typed to
            ''' aaAAAEInvoiceCounterPartyCalsavoRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaAAAEInvoiceCounterPartyCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base runs first, so handlers on the untyped RowChanged event see the change
                ' before the typed event fires.
                MyBase.OnRowChanged(e)
                ' The test skips building the typed argument when nobody has subscribed. e.Action
                ' carries the kind of change, such as Add, Change or Commit.
                If (Not (Me.aaAAAEInvoiceCounterPartyCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaAAAEInvoiceCounterPartyCalsavoRowChanged(Me, New aaAAAEInvoiceCounterPartyCalsavoRowChangeEvent(CType(e.Row,aaAAAEInvoiceCounterPartyCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' A handler that throws during this event cancels the change, so a typed handler
                ' can act as a validation hook.
                MyBase.OnRowChanging(e)
                ' The typed event fires only when a subscriber exists, and only after the base has
                ' raised the untyped RowChanging.
                If (Not (Me.aaAAAEInvoiceCounterPartyCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaAAAEInvoiceCounterPartyCalsavoRowChanging(Me, New aaAAAEInvoiceCounterPartyCalsavoRowChangeEvent(CType(e.Row,aaAAAEInvoiceCounterPartyCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so reading its current values in
                ' a handler throws DeletedRowInaccessibleException. Handlers must read the
                ' original version instead.
                MyBase.OnRowDeleted(e)
                ' Only the original values are still readable here, for example
                ' row("CounterPartyCode", DataRowVersion.Original).
                If (Not (Me.aaAAAEInvoiceCounterPartyCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaAAAEInvoiceCounterPartyCalsavoRowDeleted(Me, New aaAAAEInvoiceCounterPartyCalsavoRowChangeEvent(CType(e.Row,aaAAAEInvoiceCounterPartyCalsavoRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
