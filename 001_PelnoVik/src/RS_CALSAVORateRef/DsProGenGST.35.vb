Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_CALSAVORateRef
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaAAAEInvoiceCounterPartyCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The accessors in this row class all read and write through column objects held by the
        ''' row's typed table, not through column-name strings, so no name lookup happens on each
        ''' call. When PostalCode holds DBNull, the CType in the getter fails with
        ''' InvalidCastException. The getter does not wrap that in the StrongTypingException used by
        ''' EinvoiceFlag, so callers that may meet empty cells should test IsNull on
        ''' PostalCodeColumn first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PostalCode() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.PostalCodeColumn),String)
            End Get
            Set
                ' Assigning through the DataRow indexer checks the value against the column's type
                ' and raises ColumnChanging and ColumnChanged. Outside BeginEdit, each assignment
                ' is ended as its own implicit edit, so setting several properties in a row fires
                ' one round of events per property. It also moves an Unchanged row to Modified.
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.PostalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property City() As String
            Get
                ' For a String column the CType only casts the stored object. An empty string
                ' comes back as it was stored, with no trimming and no substitution.
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.CityColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property State() As String
            Get
                ' The DataRow indexer returns the default version. During BeginEdit that is the
                ' proposed value, so a pending edit is visible here before EndEdit or CancelEdit.
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.StateColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Country() As String
            Get
                ' On a row that has been deleted, the indexer throws
                ' DeletedRowInaccessibleException. The original value can then be read only
                ' through the indexer overload that takes DataRowVersion.Original.
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.CountryColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tel() As String
            Get
                ' Kept as text, so leading zeros, spaces and signs are returned exactly as they
                ' were stored, and no number parsing takes place.
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.TelColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MSICCode() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.MSICCodeColumn),String)
            End Get
            Set
                ' If the table gives this column a MaxLength, a longer string makes the indexer
                ' throw ArgumentException, and the row keeps its old value.
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.MSICCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassficationCode() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.ClassficationCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.ClassficationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxType() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.TaxTypeColumn),String)
            End Get
            Set
                ' Stored as a free string. Nothing in this row restricts it to a fixed set of
                ' codes.
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.TaxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IdentityType() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.IdentityTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.IdentityTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.qBankAccNoColumn),String)
            End Get
            Set
                ' As with the other string setters, the value goes straight into the column with
                ' no format check in this class.
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.qBankAccNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EinvoiceFlag() As Integer
            Get
                ' The Try exists because CType cannot turn DBNull into an Integer. That
                ' InvalidCastException is caught here so the caller gets a typed error that names
                ' the column.
                Try
                    Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.EinvoiceFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The inner exception is kept, so the original cast failure stays in the stack
                    ' trace. Callers can call IsEinvoiceFlagNull first to avoid the exception
                    ' altogether.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EinvoiceFlag' in table 'aaAAAEInvoiceCounterPartyCalsavo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' An Integer parameter cannot carry a null. Clearing this field therefore goes
                ' through SetEinvoiceFlagNull, not through this setter.
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.EinvoiceFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' Unlike EinvoiceFlag, this getter has no Try. A DBNull here surfaces as a plain
                ' InvalidCastException.
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' A DBNull cannot become a Date, so an empty cell raises InvalidCastException
                ' instead of returning a default date.
                Return CType(Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEinvoiceFlagNull() As Boolean
            ' IsNull returns True only for DBNull in the current value. Example: after
            ' SetEinvoiceFlagNull this returns True, and after EinvoiceFlag = 1 it returns False.
            Return Me.IsNull(Me.tableaaAAAEInvoiceCounterPartyCalsavo.EinvoiceFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEinvoiceFlagNull()
            ' Convert.DBNull is the same object as DBNull.Value. Once it is assigned, reading
            ' EinvoiceFlag throws StrongTypingException until a number is set again.
            Me(Me.tableaaAAAEInvoiceCounterPartyCalsavo.EinvoiceFlagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOTaxRateCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table reference cached once in the constructor. Every accessor below uses it to
        ''' reach its column objects.
        ''' </summary>
        Private tableaaDORDAVIOTaxRateCalsavo As aaDORDAVIOTaxRateCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The DataRowBuilder is supplied by the table when it creates a new row. The base
            ' constructor attaches the row to that table, so Me.Table is set before the next line
            ' reads it.
            MyBase.New(rb)
            ' The cast requires the owning table to be aaDORDAVIOTaxRateCalsavoDataTable. Because
            ' the constructor is Friend, rows come from that table's own row creation, never from
            ' outside the assembly.
            Me.tableaaDORDAVIOTaxRateCalsavo = CType(Me.Table,aaDORDAVIOTaxRateCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTaxCode() As String
            Get
                ' Read as a String with no null guard. A DBNull tax code raises
                ' InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOTaxRateCalsavo.qTaxCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxRateCalsavo.qTaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                ' A Date cast with no Try, so a DBNull EffectiveDate fails with
                ' InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tableaaDORDAVIOTaxRateCalsavo.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxRateCalsavo.EffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                ' Returned as a binary Double, so decimal fractions such as 0.1 are not held
                ' exactly. Sums of several rates may differ slightly from the same sums done in
                ' Decimal.
                Return CType(Me(Me.tableaaDORDAVIOTaxRateCalsavo.RateColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxRateCalsavo.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fix() As Double
            Get
                ' Read independently of Rate. This row does not combine Fix and Rate; any formula
                ' using both lives in the caller.
                Return CType(Me(Me.tableaaDORDAVIOTaxRateCalsavo.FixColumn),Double)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxRateCalsavo.FixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Same Date pattern as EffectiveDate. No null handling, so an empty audit date
                ' throws on read.
                Return CType(Me(Me.tableaaDORDAVIOTaxRateCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxRateCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' Plain string accessor. Writing it raises the same column events as every other
                ' setter.
                Return CType(Me(Me.tableaaDORDAVIOTaxRateCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxRateCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                ' Kept as a string with no check against any country list inside this class.
                Return CType(Me(Me.tableaaDORDAVIOTaxRateCalsavo.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOTaxRateCalsavo.qCountryIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOExpPaymentTypeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds the owning typed table so the accessors and child-row lookups below can reach its
        ''' columns.
        ''' </summary>
        Private tableaaDORDAVIOExpPaymentTypeCalsavo As aaDORDAVIOExpPaymentTypeCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' As in the other row classes, Me.Table is already set by the base constructor, and
            ' the cast fixes the table type for the row's lifetime.
            Me.tableaaDORDAVIOExpPaymentTypeCalsavo = CType(Me.Table,aaDORDAVIOExpPaymentTypeCalsavoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qExpType() As String
            Get
                ' Plain string read. Nothing in this class checks the value for uniqueness or
                ' format.
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.qExpTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.qExpTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                ' String getter with no null guard. An empty description stored as DBNull raises
                ' InvalidCastException.
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GenInvoiceFlag() As Short
            Get
                ' Held as a 16-bit value, so only -32768 through 32767 fit. The row attaches no
                ' meaning to particular values.
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.GenInvoiceFlagColumn),Short)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.GenInvoiceFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReimburseFlag() As Boolean
            Get
                ' A DBNull cannot become a Boolean, so an unset flag throws on read rather than
                ' reading as False.
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.ReimburseFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.ReimburseFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpGLCode() As String
            Get
                ' The expense, bank, tax and tax-bank accounts below each come as a code and type
                ' pair of plain strings. This row does not check that the members of a pair agree.
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.ExpGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.ExpGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpAssetAccType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.ExpAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.ExpAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankGLCode() As String
            Get
                ' Second code and type pair. Like the others, it is read and written on its own,
                ' with no link to the expense pair.
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.BankGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.BankGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankAssetAccType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.BankAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.BankAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxGLCode() As String
            Get
                ' Third pair. The values are free text as far as this class is concerned.
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.TaxGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.TaxGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAssetAccType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.TaxAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.TaxAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxBankGLCode() As String
            Get
                ' Fourth pair. Updating one member of any pair leaves the other unchanged.
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.TaxBankGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.TaxBankGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxBankAssetAccType() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.TaxBankAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.TaxBankAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Date read with no null guard, following the same rule as the other KeyInDate
                ' accessors.
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' Plain string accessor in the same form as the other KeyInBy columns.
                Return CType(Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOExpPaymentTypeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetaaDORDAVIOExpFundPayeeTaggingCalsavoRows() As aaDORDAVIOExpFundPayeeTaggingCalsavoRow()
            ' The relation is looked up by its name string. If that name is not in the table's
            ' ChildRelations, for example when the relation is absent from the schema, no
            ' exception is thrown and the method returns an empty array.
            If (Me.Table.ChildRelations("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo") Is Nothing) Then
                ' An upper bound of -1 creates an array of length 0, so callers can loop over the
                ' result without a null check.
                Return New aaDORDAVIOExpFundPayeeTaggingCalsavoRow(-1) {}
            Else
                ' GetChildRows returns plain DataRow objects in an array. The cast to the typed
                ' array works only if the child table builds its row array with its typed row
                ' class.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_aaDORDAVIOExpFundPayeeTaggingCalsavo_aaDORDAVIOExpPaymentTypeCalsavo")),aaDORDAVIOExpFundPayeeTaggingCalsavoRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetLorvoVexExpPaymentTrnRows() As LorvoVexExpPaymentTrnRow()
            ' Same name-based lookup as above, for the second child relation. A missing relation
            ' again yields an empty array, not an error.
            If (Me.Table.ChildRelations("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo") Is Nothing) Then
                Return New LorvoVexExpPaymentTrnRow(-1) {}
            Else
                ' The returned array is a snapshot of the child rows at call time. Rows added
                ' later do not appear in it.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_LorvoVexExpPaymentTrn_aaDORDAVIOExpPaymentTypeCalsavo")),LorvoVexExpPaymentTrnRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class fn_CalcUTFUpfrontFeeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table that gives this row's accessors direct access to its two column
        ''' objects.
        ''' </summary>
        Private tablefn_CalcUTFUpfrontFee As fn_CalcUTFUpfrontFeeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties the row to fn_CalcUTFUpfrontFeeDataTable. It succeeds because the
            ' Friend constructor is reached only through that table's row builder.
            Me.tablefn_CalcUTFUpfrontFee = CType(Me.Table,fn_CalcUTFUpfrontFeeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontAmount() As Decimal
            Get
                ' Both columns in this class may be DBNull, so each getter catches the failed cast
                ' instead of letting it surface raw.
                Try
                    ' Decimal keeps base-10 digits exactly. For example, 0.10 plus 0.20 gives 0.30
                    ' with no binary rounding, unlike the Double rates above.
                    Return CType(Me(Me.tablefn_CalcUTFUpfrontFee.UpfrontAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column and table. The original InvalidCastException is
                    ' kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontAmount' in table 'fn_CalcUTFUpfrontFee' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a non-nullable Decimal. A null amount has to be stored through
                ' SetUpfrontAmountNull.
                Me(Me.tablefn_CalcUTFUpfrontFee.UpfrontAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontTax() As Decimal
            Get
                Try
                    ' Same guard as UpfrontAmount. The two columns are read independently, and the
                    ' row does not derive the tax from the amount.
                    Return CType(Me(Me.tablefn_CalcUTFUpfrontFee.UpfrontTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontTax' in table 'fn_CalcUTFUpfrontFee' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing the tax does not touch UpfrontAmount. Callers that change one must
                ' update the other themselves if the two must agree.
                Me(Me.tablefn_CalcUTFUpfrontFee.UpfrontTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpfrontAmountNull() As Boolean
            ' Checking this first avoids the StrongTypingException. Example: when the row holds
            ' DBNull, this returns True and reading UpfrontAmount would throw.
            Return Me.IsNull(Me.tablefn_CalcUTFUpfrontFee.UpfrontAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpfrontAmountNull()
            ' After this call, IsUpfrontAmountNull returns True until a Decimal is assigned again.
            Me(Me.tablefn_CalcUTFUpfrontFee.UpfrontAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpfrontTaxNull() As Boolean
            ' Guard for UpfrontTax, used in the same way as IsUpfrontAmountNull.
            Return Me.IsNull(Me.tablefn_CalcUTFUpfrontFee.UpfrontTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpfrontTaxNull()
            ' Stores DBNull in the tax column only. UpfrontAmount keeps whatever value it had.
            Me(Me.tablefn_CalcUTFUpfrontFee.UpfrontTaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAAGSTPmtRecTypeCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The changed row is set once in the constructor, and the class exposes it read-only.
        ''' </summary>
        Private eventRow As BoAAAGSTPmtRecTypeCalsavoRow
        
        ''' <summary>
        ''' Tells handlers what happened to the row, such as Add, Change, Delete or Commit, as
        ''' reported by the DataRowAction value.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAAGSTPmtRecTypeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs carries no data of its own, so the state of this class is just the two
            ' fields set below.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoAAAGSTPmtRecTypeCalsavoRow
            Get
                ' Returns the same row object that raised the event, so changes a handler makes to
                ' it affect the table directly.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Handlers can branch on this to treat an added row differently from a deleted
                ' one.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAAGSTPmtTypeCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same row-plus-action pair as the other event argument classes, typed to
        ''' BoAAAGSTPmtTypeCalsavoRow.
        ''' </summary>
        Private eventRow As BoAAAGSTPmtTypeCalsavoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAAGSTPmtTypeCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Only the row reference is stored, and the row is not copied, so later edits to the
            ' row are visible through the Row property.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoAAAGSTPmtTypeCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Fixed at construction. The event object cannot be reused to report a different
                ' action.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class BoAAAGSTPaymentTrnRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed holder for change events on BoAAAGSTPaymentTrnRow rows.
        ''' </summary>
        Private eventRow As BoAAAGSTPaymentTrnRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As BoAAAGSTPaymentTrnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The constructor accepts any row, including Nothing. Nothing here checks the
            ' arguments.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As BoAAAGSTPaymentTrnRow
            Get
                ' Read-only, so a handler cannot swap which row the event refers to.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class aaAAAVATRateCalsavoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed holder for change events on aaAAAVATRateCalsavoRow rows, built the same way as the
        ''' three classes above.
        ''' </summary>
        Private eventRow As aaAAAVATRateCalsavoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As aaAAAVATRateCalsavoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' The row and action are set together here, and both stay unchanged for the lifetime
            ' of the event object.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As aaAAAVATRateCalsavoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the DataRowAction passed to the constructor unchanged.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
