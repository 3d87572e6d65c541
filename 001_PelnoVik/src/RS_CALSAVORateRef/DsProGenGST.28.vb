' Wraps the rows of two tables in the DsProGenGST dataset so callers can read and write cells
' through typed properties instead of indexing by column. One row type records a fund code,
' expense type and payee code along with who keyed them in and when, and it can reach two parent
' rows through named relations. The other row type carries the fields of a single e-invoice:
' supplier and buyer identity, contact and address, invoice type and references, date, time,
' currency, product and tax figures. Each row caches its owning typed table when it is
' constructed, and every property then goes through that table's column objects. Reading a null
' cell throws an exception in every getter except EInvoiceTime.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOExpFundPayeeTaggingCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' The constructor is Friend, so code outside this assembly cannot build these rows
            ''' directly. A row only comes into being through a DataRowBuilder, which the owning
            ''' DataTable supplies when it creates a row with NewRow or while loading data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor binds the row to the builder's table. Me.Table only has a
                ' value after this call, and the cast that follows depends on it.
                MyBase.New(rb)
                ' Throws InvalidCastException unless the builder comes from an
                ' aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable. This row type therefore cannot live in a
                ' plain DataTable.
                Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo = CType(Me.Table,aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' Every accessor in this class reaches its cell through a DataColumn object held by
            ''' the cached table. No column name is looked up on each access, unlike the relation
            ''' accessors further down.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' There is no DBNull test here. CType of DBNull to String throws
                    ' InvalidCastException, so a caller holding a row whose cell may be null
                    ' should check it with the row's IsNull method before reading.
                    Return CType(Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.qFundCodeColumn),String)
                End Get
                Set
                    ' The assignment goes through DataRow's indexer. That raises the table's
                    ' ColumnChanging and ColumnChanged events, applies any column rules such as
                    ' AllowDBNull or MaxLength, and changes an attached Unchanged row to Modified
                    ' until AcceptChanges. Between BeginEdit and EndEdit, the value is held as the
                    ' proposed version instead.
                    Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qExpType() As String
                Get
                    ' For an attached row the getter returns the current version of the cell. On a
                    ' row in the Deleted state the indexer throws DeletedRowInaccessibleException,
                    ' because a deleted row keeps only its original values.
                    Return CType(Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.qExpTypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.qExpTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qPayeeCode() As String
                Get
                    ' Same contract as the other string accessors: a DBNull cell throws on read.
                    ' Writing here changes only this cell and stores no parent row reference.
                    Return CType(Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.qPayeeCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.qPayeeCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PVExpTypeDesc() As String
                Get
                    ' The description sits in this row as a plain string. Nothing in this accessor
                    ' keeps it in step with qExpType, so the two can disagree if only one is
                    ' written.
                    Return CType(Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.PVExpTypeDescColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.PVExpTypeDescColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' CType to Date returns the stored DateTime with any time-of-day part intact.
                    ' A DBNull cell throws InvalidCastException here; it does not fall back to a
                    ' default date.
                    Return CType(Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    ' The Date value is boxed into the cell. Because Date is a value type, this
                    ' setter can never write DBNull; clearing the cell needs the row indexer with
                    ' DBNull.Value.
                    Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' Like the other getters in this class, this one throws on DBNull, so a row
                    ' created with NewRow and never filled in fails here until the column is given
                    ' a value.
                    Return CType(Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOExpFundPayeeTaggingCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Navigates to the parent row through the relation named
            ''' FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo, looked up by that string on every
            ''' call. If the relation is renamed in the schema, this accessor breaks and the
            ''' compiler does not catch it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property aaDORDAVIOExpPayeeCalsavoRow() As aaDORDAVIOExpPayeeCalsavoRow
                Get
                    ' No parent row is cached. Each read asks the relation again, so a change to
                    ' whichever columns the relation keys on shows up on the next read.
                    ' GetParentRow returns Nothing when no parent matches, including when a key
                    ' value is DBNull, and callers must test for that.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo")),aaDORDAVIOExpPayeeCalsavoRow)
                End Get
                Set
                    ' SetParentRow copies the given parent's key values into this row's matching
                    ' child columns, and passing Nothing sets those child columns to DBNull. The
                    ' parent passed in has to belong to the relation's parent table.
                    Me.SetParentRow(value, Me.Table.ParentRelations("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPayeeCalsavo"))
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as the payee accessor, through the relation named
            ''' FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo. The two parents are resolved
            ''' independently, so one can be present while the other is Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property aaDORDAVIOExpPaymentTypeCalsavoRow() As aaDORDAVIOExpPaymentTypeCalsavoRow
                Get
                    ' The CType only narrows what GetParentRow found. A Nothing result passes
                    ' straight through the cast and comes back as Nothing.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo")),aaDORDAVIOExpPaymentTypeCalsavoRow)
                End Get
                Set
                    ' Assigning this parent rewrites only the child columns of this relation. The
                    ' payee link stays as it was, unless the two relations share a column.
                    Me.SetParentRow(value, Me.Table.ParentRelations("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo"))
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class TmpEInvoiceHstRow
            Inherits DataRow
            
            ''' <summary>
            ''' Same construction rule as the row type above. The base call must come first, and the
            ''' cast after it throws unless the builder's table is a TmpEInvoiceHstDataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The table is cached once so that every property below reaches its DataColumn
                ' without casting Me.Table again on each access.
                Me.tableTmpEInvoiceHst = CType(Me.Table,TmpEInvoiceHstDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEInvoiceID() As String
                Get
                    ' The identifier is read as a string with no DBNull check. A row whose ID cell
                    ' is still null throws InvalidCastException when this is read.
                    Return CType(Me(Me.tableTmpEInvoiceHst.qEInvoiceIDColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.qEInvoiceIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Supplier and buyer fields come in mirrored pairs, each pair backed by two separate
            ''' columns. Writing a supplier property never touches the matching buyer cell, and the
            ''' reverse holds too.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierName() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierNameColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerName() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerNameColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierTIN() As String
                Get
                    ' The value comes back as the stored string without any format check. Leading
                    ' zeros or separators kept in the cell survive a read and write round trip.
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierTINColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierTINColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierIDType() As String
                Get
                    ' The ID type and the ID number next to it are independent columns. This
                    ' accessor does not check that the number matches the type.
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierIDTypeColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierIDTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierIC() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierICColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierICColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierSSTNo() As String
                Get
                    ' The value is returned as a string and is not parsed. An empty string and
                    ' DBNull are different here: the first reads back as an empty string, while
                    ' the second throws.
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierSSTNoColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierSSTNoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierTourismTaxNo() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierTourismTaxNoColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierTourismTaxNoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierEmail() As String
                Get
                    ' No address syntax is checked on read or write. Any limit on the value comes
                    ' only from the column's own settings, such as MaxLength.
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierEmailColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierEmailColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierMSICCode() As String
                Get
                    ' The code is held as a string rather than a number, so a value like 01234
                    ' keeps its leading zero.
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierMSICCodeColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierMSICCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierActivity() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierActivityColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierActivityColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerTIN() As String
                Get
                    ' Mirrors SupplierTIN for the buyer side, with the same string handling and
                    ' the same exception on DBNull.
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerTINColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerTINColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerIDType() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerIDTypeColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerIDTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerIC() As String
                Get
                    ' Reads the buyer's IC cell only. Nothing in this class copies or compares it
                    ' with SupplierIC.
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerICColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerICColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerSSTNo() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerSSTNoColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerSSTNoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerEmail() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerEmailColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerEmailColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierAddress() As String
                Get
                    ' Each address line is a separate column, and nothing here joins
                    ' SupplierAddress, SupplierAddress1 and SupplierAddress2. Because each getter
                    ' throws on DBNull, a caller building the full address should test each line
                    ' with IsNull before reading it.
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierAddressColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierAddressColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierAddress1() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierAddress1Column),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierAddress1Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierAddress2() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierAddress2Column),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierAddress2Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierPostalCode() As String
                Get
                    ' A postal code is kept as a string, so a code such as 05000 keeps its leading
                    ' zero. Storing it as a number would turn it into 5000.
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierPostalCodeColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierPostalCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierCity() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierCityColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierCityColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierState() As String
                Get
                    ' State, city and country are free strings with no lookup or validation in
                    ' this accessor.
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierStateColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierStateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierCountry() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierCountryColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierCountryColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerAddress() As String
                Get
                    ' Same three-column layout as the supplier address, and callers need the same
                    ' IsNull check before joining the lines.
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerAddressColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerAddressColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerAddress1() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerAddress1Column),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerAddress1Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerAddress2() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerAddress2Column),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerAddress2Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerPostalCode() As String
                Get
                    ' A string like SupplierPostalCode, with no normalisation of spacing or case.
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerPostalCodeColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerPostalCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerCity() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerCityColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerCityColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerState() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerStateColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerStateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerCountry() As String
                Get
                    ' Returns whatever country value was stored. Nothing here checks it against
                    ' CurrencyCode or any code list.
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerCountryColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerCountryColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierContactNo() As String
                Get
                    ' The contact number is a plain string, so a plus sign, spaces or dashes are
                    ' kept exactly as they were written.
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierContactNoColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierContactNoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BuyerContactNo() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.BuyerContactNoColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BuyerContactNoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceVersion() As String
                Get
                    ' The version is a string, so comparisons are textual. For example, 1.1 and
                    ' 1.10 are different values here, and 1.10 sorts before 1.2.
                    Return CType(Me(Me.tableTmpEInvoiceHst.EInvoiceVersionColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.EInvoiceVersionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceType() As String
                Get
                    ' The type and the code below are read independently. This accessor does not
                    ' enforce any pairing between them.
                    Return CType(Me(Me.tableTmpEInvoiceHst.EInvoiceTypeColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.EInvoiceTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceCode() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.EInvoiceCodeColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.EInvoiceCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OriEInvoiceRefNo() As String
                Get
                    ' This class has no parent-row accessor, so this reference is plain data.
                    ' Finding the row it points to is left to the caller, for example through the
                    ' table's Select method.
                    Return CType(Me(Me.tableTmpEInvoiceHst.OriEInvoiceRefNoColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.OriEInvoiceRefNoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceDate() As Date
                Get
                    ' The date and the time of the invoice are stored in two columns. To get one
                    ' moment, a caller can combine them as EInvoiceDate.Date plus EInvoiceTime; a
                    ' midnight date plus 13:45:00 gives that day at 13:45.
                    Return CType(Me(Me.tableTmpEInvoiceHst.EInvoiceDateColumn),Date)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.EInvoiceDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The only getter with a null branch. It tests the cell for Nothing or DBNull and returns
            ''' a zero TimeSpan in that case, so an unset cell reads back the same as a time of
            ''' exactly 00:00:00.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EInvoiceTime() As TimeSpan
                Get
                    ' The cell is read into an Object first so it can be tested before the cast.
                    ' Casting DBNull straight to TimeSpan would throw.
                    Dim value As Object = Me(Me.tableTmpEInvoiceHst.EInvoiceTimeColumn)
                    If (value Is Nothing OrElse value Is DBNull.Value) Then
                        ' A new TimeSpan() is zero ticks, the same value as TimeSpan.Zero.
                        Return New TimeSpan()
                    Else
                        ' Unboxes the stored TimeSpan. A stored value of 13:45:00 reads back as 13
                        ' hours, 45 minutes and 0 seconds.
                        Return CType(value,TimeSpan)
                    End If
                End Get
                Set
                    ' The setter has no rule to match the getter's fallback. It stores whatever
                    ' TimeSpan it is given, including zero, and because TimeSpan is a value type
                    ' it can never write DBNull.
                    Me(Me.tableTmpEInvoiceHst.EInvoiceTimeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValidationDate() As Date
                Get
                    ' Unlike EInvoiceTime, this getter has no fallback. A DBNull cell throws
                    ' InvalidCastException instead of returning a default date.
                    Return CType(Me(Me.tableTmpEInvoiceHst.ValidationDateColumn),Date)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.ValidationDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SupplierDigitalSignature() As String
                Get
                    ' The signature is stored and returned as an unaltered string. This accessor
                    ' performs no verification or decoding.
                    Return CType(Me(Me.tableTmpEInvoiceHst.SupplierDigitalSignatureColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.SupplierDigitalSignatureColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CurrencyCode() As String
                Get
                    ' The currency code is free text. ExchangeRate is a separate cell, and nothing
                    ' here links the two.
                    Return CType(Me(Me.tableTmpEInvoiceHst.CurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.CurrencyCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchangeRate() As Decimal
                Get
                    ' Decimal keeps base-10 values exact, so a rate of 4.7125 reads back as
                    ' exactly 4.7125 with no rounding. A DBNull cell throws; it does not read back
                    ' as 0 or 1.
                    Return CType(Me(Me.tableTmpEInvoiceHst.ExchangeRateColumn),Decimal)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.ExchangeRateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FrequencyOfBilling() As String
                Get
                    ' The frequency is returned as text. Nothing here turns it into an interval or
                    ' checks it against BillingPeriod.
                    Return CType(Me(Me.tableTmpEInvoiceHst.FrequencyOfBillingColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.FrequencyOfBillingColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BillingPeriod() As String
                Get
                    ' The period is a single string and is not split into start and end values
                    ' here.
                    Return CType(Me(Me.tableTmpEInvoiceHst.BillingPeriodColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.BillingPeriodColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IRBMNo() As String
                Get
                    ' A plain string cell. It throws on DBNull like the other string getters, so
                    ' callers should check it with IsNull before reading.
                    Return CType(Me(Me.tableTmpEInvoiceHst.IRBMNoColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.IRBMNoColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Classification() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.ClassificationColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.ClassificationColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DescriptionOfProduct() As String
                Get
                    ' The product description is returned as stored, with no trimming or length
                    ' handling in this accessor.
                    Return CType(Me(Me.tableTmpEInvoiceHst.DescriptionOfProductColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.DescriptionOfProductColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitPrice() As Decimal
                Get
                    ' The price is returned as stored. This class computes no totals from it, and
                    ' changing it leaves TaxAmount unchanged.
                    Return CType(Me(Me.tableTmpEInvoiceHst.UnitPriceColumn),Decimal)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.UnitPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxType() As String
                Get
                    Return CType(Me(Me.tableTmpEInvoiceHst.TaxTypeColumn),String)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.TaxTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxRate() As Decimal
                Get
                    ' No scaling happens here: the stored number comes back unchanged. Whether the
                    ' rate is kept as a whole percent or as a fraction is settled by whoever
                    ' writes it, and readers must follow the same choice.
                    Return CType(Me(Me.tableTmpEInvoiceHst.TaxRateColumn),Decimal)
                End Get
                Set
                    Me(Me.tableTmpEInvoiceHst.TaxRateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TaxAmount() As Decimal
                Get
                    ' TaxAmount is a stored value, not one derived from UnitPrice and TaxRate.
                    ' With a price of 100 and a rate of 6, this getter still returns whatever was
                    ' last written, which may not match.
                    Return CType(Me(Me.tableTmpEInvoiceHst.TaxAmountColumn),Decimal)
                End Get
                Set
                    ' Writing this cell does not update UnitPrice or TaxRate. Keeping the three
                    ' figures consistent is up to the code that sets them.
                    Me(Me.tableTmpEInvoiceHst.TaxAmountColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
