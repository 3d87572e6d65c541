Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_GarleNo
Partial Public Class DsProGenGST
    Inherits DataSet
    
    Partial Public Class BoAAAGSTPmtRecTypeCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' KeyInBy reads and writes this row's KeyInBy cell through the DataRow indexer. It uses
        ''' the column object held by the typed table instead of a column name, so a misspelt column
        ''' is caught when the code is built rather than when it runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' CType from Object uses Visual Basic's runtime conversion, so the boxed cell
                ' value is converted to String and not just unboxed. The getter makes no DBNull
                ' test of its own.
                Return CType(Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.KeyInByColumn),String)
            End Get
            Set
                ' Assigning through the indexer hands the value to DataRow, which converts it to
                ' the column's type, checks the column's constraints and raises the column-change
                ' events. On a row whose RowState is Unchanged, a successful assignment moves it
                ' to Modified.
                Me(Me.tableBoAAAGSTPmtRecTypeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GetBoAAAGSTPaymentTrnRows returns the payment-transaction rows linked to this row
        ''' through the relation named FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo on this row's
        ''' table. Matching is done by DataRow on the relation's key columns, not by code here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBoAAAGSTPaymentTrnRows() As BoAAAGSTPaymentTrnRow()
            ' The relation is looked up by name on every call. ChildRelations gives Nothing for an
            ' unknown name, and that case is tested first so GetChildRows is never called without
            ' a relation.
            If (Me.Table.ChildRelations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo") Is Nothing) Then
                ' A declared upper bound of -1 makes a zero-length array. Callers can always loop
                ' over the result or read its Length, which is 0 here, without testing for
                ' Nothing.
                Return New BoAAAGSTPaymentTrnRow(-1) {}
            Else
                ' GetChildRows returns the children for the default row version. The CType is an
                ' array cast, so it succeeds only when the returned array's own element type is
                ' BoAAAGSTPaymentTrnRow; it is not enough for each element to be one.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo")),BoAAAGSTPaymentTrnRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAGSTPmtTypeCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table that owns this row. It is cast once in the constructor, so each property
        ''' reaches its column objects without recasting Me.Table.
        ''' </summary>
        Private tableBoAAAGSTPmtTypeCalsavo As BoAAAGSTPmtTypeCalsavoDataTable
        
        ''' <summary>
        ''' DataRowBuilder has no public constructor, so these rows can only be made while a
        ''' DataTable builds a row. Outside code gets them from the table's row factory rather than
        ''' with New.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first because it binds the row to its table, and
            ' Me.Table is read on the next line.
            MyBase.New(rb)
            ' The cast expects the owning table to be a BoAAAGSTPmtTypeCalsavoDataTable. If the
            ' row belongs to any other table type, CType throws InvalidCastException here, before
            ' any property can be used.
            Me.tableBoAAAGSTPmtTypeCalsavo = CType(Me.Table,BoAAAGSTPmtTypeCalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPaymentType() As String
            Get
                ' Returns the converted string of the qPaymentType cell for the current row state.
                ' Changes made through the setter become visible here at once, before
                ' AcceptChanges.
                Return CType(Me(Me.tableBoAAAGSTPmtTypeCalsavo.qPaymentTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPmtTypeCalsavo.qPaymentTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DebitGLCode and CreditGLCode are string columns, so each code keeps its exact text,
        ''' including any leading zeros, rather than being turned into a number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGLCode() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPmtTypeCalsavo.DebitGLCodeColumn),String)
            End Get
            Set
                ' As with every setter in these rows, no check is made here. Any type or
                ' constraint error comes from DataRow while it stores the value.
                Me(Me.tableBoAAAGSTPmtTypeCalsavo.DebitGLCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGLCode() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPmtTypeCalsavo.CreditGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPmtTypeCalsavo.CreditGLCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                ' Description is read with the same unguarded conversion as the other string
                ' cells. Reading a cell that holds DBNull depends entirely on how Visual Basic's
                ' conversion handles DBNull.
                Return CType(Me(Me.tableBoAAAGSTPmtTypeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPmtTypeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate is a Visual Basic Date, which is System.DateTime. The stored value's Kind and
        ''' time of day come back exactly as they were saved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAGSTPmtTypeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAGSTPmtTypeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPmtTypeCalsavo.KeyInByColumn),String)
            End Get
            Set
                ' Writing KeyInBy here changes only this payment-type row. Rows of the other
                ' tables have their own KeyInBy columns, and those are not touched.
                Me(Me.tableBoAAAGSTPmtTypeCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same lookup as the record-type row's method, but through
        ''' FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo. BoAAAGSTPaymentTrnRow has a parent
        ''' property for each of the two relations, so one transaction row can be reached both from
        ''' a payment-type row and from a record-type row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBoAAAGSTPaymentTrnRows() As BoAAAGSTPaymentTrnRow()
            ' Returns an empty array, not Nothing, when this table has no relation by that name.
            If (Me.Table.ChildRelations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo") Is Nothing) Then
                Return New BoAAAGSTPaymentTrnRow(-1) {}
            Else
                ' The relation name is given here a second time and must match the one tested
                ' above. If only one of them is changed, the method either always returns the
                ' empty array or fails inside GetChildRows.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo")),BoAAAGSTPaymentTrnRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAGSTPaymentTrnRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed payment-transaction table that owns this row, cached so the properties can use its
        ''' column objects, such as qInvNoColumn and ServAmtColumn, directly.
        ''' </summary>
        Private tableBoAAAGSTPaymentTrn As BoAAAGSTPaymentTrnDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor links the row to its table before the cast that follows.
            MyBase.New(rb)
            ' Throws InvalidCastException if the owning table is not a
            ' BoAAAGSTPaymentTrnDataTable.
            Me.tableBoAAAGSTPaymentTrn = CType(Me.Table,BoAAAGSTPaymentTrnDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvNo() As String
            Get
                ' qInvNo and OriginalInv are both plain string cells. Nothing in this class checks
                ' that one refers to the other.
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.qInvNoColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.qInvNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginalInv() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.OriginalInvColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.OriginalInvColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qPaymentType() As String
            Get
                ' qPaymentType and qRecType hold plain values in this row. Parent rows are reached
                ' through the relation properties further down, not through these strings.
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.qPaymentTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.qPaymentTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRecType() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.qRecTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.qRecTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                ' PayDate, EntryDate, CancelDate and KeyInDate are separate Date columns. Setting
                ' one of them never changes another.
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.PayDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServAmt() As Decimal
            Get
                ' ServAmt and GSTAmt are Decimal, so amounts such as 0.10 are held exactly. This
                ' differs from the Double rate columns in the VAT-rate and GAF rows.
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.ServAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.ServAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmt() As Decimal
            Get
                ' GSTAmt is stored on its own. Nothing here derives it from ServAmt, so a caller
                ' that changes ServAmt must also set GSTAmt if the two are to agree.
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.GSTAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.GSTAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                ' SettCurrency is free text as far as this class goes. Any allowed values are
                ' enforced by the column or elsewhere, not by this setter.
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.SettCurrencyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxCode() As String
            Get
                ' TaxCode in this table and qTaxCode in the GAF table are different columns on
                ' different tables. No relation between them is declared in this class.
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.TaxCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.TaxCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPGSTNo() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.CPGSTNoColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.CPGSTNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.RemarksColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EntryDate() As Date
            Get
                ' EntryDate converts the cell with Visual Basic's date conversion, so the boxed
                ' DateTime is returned as it was stored.
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.EntryDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.EntryDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDate() As Date
            Get
                ' CancelDate returns a Date structure, so the getter cannot return Nothing.
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.CancelDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.CancelDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UploadFlag() As Integer
            Get
                ' UploadFlag is read through Visual Basic's integer conversion from Object. The
                ' stored Integer comes back unchanged.
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.UploadFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.UploadFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTPaymentTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTPaymentTrn.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates to the parent record-type row through
        ''' FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo. The property shares its type's name, so
        ''' inside this class the name refers to the property wherever an expression is expected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BoAAAGSTPmtRecTypeCalsavoRow() As BoAAAGSTPmtRecTypeCalsavoRow
            Get
                ' GetParentRow gives Nothing when no parent row has key values matching this row's
                ' relation columns. The CType then also gives Nothing, so callers must test the
                ' result before using it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo")),BoAAAGSTPmtRecTypeCalsavoRow)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's child columns of the
                ' relation, which links the two rows. The getter then returns that parent for as
                ' long as the keys stay unchanged.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtRecTypeCalsavo"))
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BoAAAGSTPmtTypeCalsavoRow() As BoAAAGSTPmtTypeCalsavoRow
            Get
                ' Same navigation as above, but through
                ' FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo. The two parents are found
                ' independently, so either one can be Nothing while the other is found.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo")),BoAAAGSTPmtTypeCalsavoRow)
            End Get
            Set
                ' Changing this parent rewrites only the columns of the payment-type relation. The
                ' record-type link is left as it was.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_BoAAAGSTPaymentTrn_BoAAAGSTPmtTypeCalsavo"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaAAAVATRateCalsavoRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed VAT-rate table that owns this row, set once when the row is built.
        ''' </summary>
        Private tableaaAAAVATRateCalsavo As aaAAAVATRateCalsavoDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the row belongs to a table other than
            ' aaAAAVATRateCalsavoDataTable.
            Me.tableaaAAAVATRateCalsavo = CType(Me.Table,aaAAAVATRateCalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Country() As String
            Get
                Return CType(Me(Me.tableaaAAAVATRateCalsavo.CountryColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAVATRateCalsavo.CountryColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EffectiveDate() As Date
            Get
                ' EffectiveDate is only stored and returned here. Choosing which rate applies on a
                ' given date is not done by this row.
                Return CType(Me(Me.tableaaAAAVATRateCalsavo.EffectiveDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaAAAVATRateCalsavo.EffectiveDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTNo() As String
            Get
                Return CType(Me(Me.tableaaAAAVATRateCalsavo.GSTNoColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAVATRateCalsavo.GSTNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRate() As Double
            Get
                ' GSTRate is a Double. Under Visual Basic's widening rules, multiplying a Decimal
                ' amount by it gives a Double, so 100D times 0.06 yields a Double close to 6
                ' rather than an exact Decimal 6.00 unless the result is converted with CDec.
                Return CType(Me(Me.tableaaAAAVATRateCalsavo.GSTRateColumn),Double)
            End Get
            Set
                Me(Me.tableaaAAAVATRateCalsavo.GSTRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaAAAVATRateCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaAAAVATRateCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaAAAVATRateCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAVATRateCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WithholdingTax() As Double
            Get
                ' WithholdingTax is also a Double, with the same binary rounding as GSTRate when
                ' it is combined with Decimal amounts.
                Return CType(Me(Me.tableaaAAAVATRateCalsavo.WithholdingTaxColumn),Double)
            End Get
            Set
                Me(Me.tableaaAAAVATRateCalsavo.WithholdingTaxColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAGSTGAFTrnRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed GAF-transaction table that owns this row, cached so the properties can use its
        ''' column objects.
        ''' </summary>
        Private tableBoAAAGSTGAFTrn As BoAAAGSTGAFTrnDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Throws InvalidCastException if the owning table is not a BoAAAGSTGAFTrnDataTable.
            Me.tableBoAAAGSTGAFTrn = CType(Me.Table,BoAAAGSTGAFTrnDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGAFTrnID() As String
            Get
                ' qGAFTrnID is read as a string. Nothing in this row treats it as unique; any key
                ' rule belongs to the table's constraints.
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.qGAFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.qGAFTrnIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qScrTrnID() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.qScrTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.qScrTrnIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qScrPolicyNo() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.qScrPolicyNoColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.qScrPolicyNoColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ScrUnderlyingValue() As Decimal
            Get
                ' ScrUnderlyingValue is Decimal, so it keeps exact decimal digits like the other
                ' amount columns.
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.ScrUnderlyingValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.ScrUnderlyingValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxInvoice() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.TaxInvoiceColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.TaxInvoiceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRecType() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.qRecTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.qRecTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qClientCode() As String
            Get
                ' qClientCode here and qClientCode in aaAAAGSTClientCalsavoRow share a name. No
                ' relation between the two tables is navigated by this class.
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.qClientCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.qClientCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemType() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.ItemTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.ItemTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTaxCode() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.qTaxCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.qTaxCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.TrnDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.TrnDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.CurrencyColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.CurrencyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchangeRateSF() As Double
            Get
                ' ExchangeRateSF is a Double. Multiplying it with a Decimal value produces a
                ' Double, as with GSTRate.
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.ExchangeRateSFColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.ExchangeRateSFColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueOfGood() As Decimal
            Get
                ' ValueOfGood, GSTRate and GSTValue are three independent cells. Setting
                ' ValueOfGood or GSTRate does not recompute GSTValue, so a caller that needs
                ' GSTValue to agree with the other two must set it as well.
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.ValueOfGoodColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.ValueOfGoodColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRate() As Double
            Get
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.GSTRateColumn),Double)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.GSTRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTValue() As Decimal
            Get
                ' GSTValue is returned as Decimal, converted from the boxed cell by Visual Basic's
                ' runtime conversion.
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.GSTValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.GSTValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubmitPeriod() As String
            Get
                ' SubmitPeriod is stored as a string. Any period format is neither parsed nor
                ' checked by this property.
                Return CType(Me(Me.tableBoAAAGSTGAFTrn.SubmitPeriodColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGSTGAFTrn.SubmitPeriodColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaAAAGSTClientCalsavoRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' Binds the row to its table through the base constructor, before the typed table is
            ' read on the next line.
            MyBase.New(rb)
            ' Casts the owning table once, and throws InvalidCastException if the row was built by
            ' a table other than aaAAAGSTClientCalsavoDataTable.
            Me.tableaaAAAGSTClientCalsavo = CType(Me.Table,aaAAAGSTClientCalsavoDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qClientCode() As String
            Get
                ' Reads qClientCode through the cached table's column object and converts it with
                ' Visual Basic's runtime conversion from Object to String.
                Return CType(Me(Me.tableaaAAAGSTClientCalsavo.qClientCodeColumn),String)
            End Get
            Set
                ' Writing qClientCode goes through DataRow, so any unique or key constraint on the
                ' column is checked at this assignment.
                Me(Me.tableaaAAAGSTClientCalsavo.qClientCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
