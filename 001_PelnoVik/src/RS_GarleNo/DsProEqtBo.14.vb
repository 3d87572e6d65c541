' Defines strongly typed row classes for two tables of the DsProEqtBo DataSet:
' BoEqtEvtDeclareTrnRow and spGetCorpEvtSplitDataRow. Each row is created by its table through a
' DataRowBuilder, and its constructor caches a typed reference to that table. Every property then
' reads or writes one cell by passing that table's DataColumn object to the base DataRow indexer,
' and the getter converts the boxed value with CType. Reading a cell that holds DBNull fails in
' both classes. The first class lets the InvalidCastException from CType escape, while the second
' catches it and rethrows a StrongTypingException that names the column and table. Writes change
' only the in-memory row, so they go through the normal DataRow change tracking and column events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_GarleNo
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Row class for the BoEqtEvtDeclareTrn table; each property maps to exactly one column, typed
    ''' as String, Short, Integer, Date, Decimal or Double. None of its getters guards against
    ''' DBNull, so an empty cell surfaces as the plain InvalidCastException raised by CType, not as
    ''' a StrongTypingException.
    ''' </summary>
    Public Class BoEqtEvtDeclareTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, assigned once in the constructor. The properties
        ''' take column objects from it, such as qStockCodeColumn, instead of looking columns up by
        ''' name on every access.
        ''' </summary>
        Private tableBoEqtEvtDeclareTrn As BoEqtEvtDeclareTrnDataTable
        
        ''' <summary>
        ''' This Friend constructor takes the DataRowBuilder that DataTable passes when it creates a
        ''' row, so callers obtain rows from the table's new-row methods rather than with New.
        ''' Visual Basic requires MyBase.New to come first, and that call also attaches the row to
        ''' the table that the next step reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType throws InvalidCastException if the builder belongs to any other kind of
            ' DataTable, so this row class can only exist under a BoEqtEvtDeclareTrnDataTable.
            Me.tableBoEqtEvtDeclareTrn = CType(Me.Table,BoEqtEvtDeclareTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes the qEvtDeclareID cell of the row's current version. Because the
        ''' indexer is given a DataColumn object, the base DataRow checks that the column belongs to
        ''' this row's table before it reads the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEvtDeclareID() As String
            Get
                ' On a row whose RowState is Deleted, the indexer throws
                ' DeletedRowInaccessibleException before CType runs. On a DBNull cell, the CType
                ' conversion to String throws InvalidCastException.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qEvtDeclareIDColumn),String)
            End Get
            Set
                ' Assigning through the indexer on an attached row raises the table's
                ' ColumnChanging and ColumnChanged events. An Unchanged row becomes Modified, and
                ' its Original version keeps the old value until AcceptChanges is called.
                Me(Me.tableBoEqtEvtDeclareTrn.qEvtDeclareIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Same column-object access as qEvtDeclareID. The value comes from this table's
                ' qStockCode column, which is separate from the column of the same name in
                ' spGetCorpEvtSplitData below.
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short is Int16. With Option Strict Off, the getter's CType uses Visual Basic runtime
        ''' conversion, and the setter boxes the Short before the indexer stores it. For example,
        ''' assigning 3 stores a boxed 3, and the getter returns 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.qTranMethodColumn),Short)
            End Get
            Set
                ' If a value cannot be converted to the column's DataType, the DataRow indexer
                ' throws ArgumentException, and the cell keeps its previous value.
                Me(Me.tableBoEqtEvtDeclareTrn.qTranMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is System.DateTime, a value type, so the getter cannot return Nothing for an empty
        ''' cell. DBNull in DeclareDate comes out only as the InvalidCastException from CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclareDate() As Date
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.DeclareDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.DeclareDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExecuteDate is stored independently of DeclareDate. These accessors do not compare the
        ''' two dates or check their order; each setter writes only its own cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExecuteDate() As Date
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ExecuteDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.ExecuteDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another Short cell. Unlike Ratio, which is Decimal, RatioType returns an Int16, and the
        ''' two values are written separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RatioType() As Short
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RatioTypeColumn),Short)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RatioTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The unit values are exposed as Decimal. A value such as 1.5 is therefore returned as an
        ''' exact decimal rather than as a binary floating-point approximation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OldUnit1() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.OldUnit1Column),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.OldUnit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OldUnit2() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.OldUnit2Column),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.OldUnit2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NewBonusUnit and NewTotalUnit are separate cells. Nothing in this class derives one from
        ''' the other or from OldUnit1 and OldUnit2, so a caller that changes one must set the
        ''' others itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewBonusUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.NewBonusUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.NewBonusUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NewTotalUnit() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.NewTotalUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.NewTotalUnitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three Rights string columns have independent accessors. Each one throws
        ''' InvalidCastException on read if its own cell is DBNull, whatever the other two hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightsCode() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RightsCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RightsCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightsName() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RightsNameColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RightsNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RightsDesc() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RightsDescColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RightsDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExercisePrice is Double, while Ratio and the unit columns are Decimal. In Visual Basic,
        ''' Decimal combined with Double evaluates as Double, so OldUnit1 * ExercisePrice gives a
        ''' Double result and loses Decimal exactness.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExercisePrice() As Double
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ExercisePriceColumn),Double)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.ExercisePriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ratio returns Decimal. It follows the same getter and setter pattern as the unit
        ''' columns, and DBNull makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RatioColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DivRate, TEDivRate, OthDivFeeRate and TaxRate are all Double cells with identical access
        ''' code. Each one is read and written on its own, and no rate is combined with another
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivRate() As Double
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.DivRateColumn),Double)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.DivRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TEDivRate() As Double
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.TEDivRateColumn),Double)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.TEDivRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OthDivFeeRate() As Double
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.OthDivFeeRateColumn),Double)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.OthDivFeeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TaxRate is stored as given; the setter does not check the range, so any Double the
        ''' column accepts is kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Double
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.TaxRateColumn),Double)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.TaxRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustodianFeeCC is Decimal, while the rates above are Double. Code that computes a fee
        ''' from a rate crosses the two numeric types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianFeeCC() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.CustodianFeeCCColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.CustodianFeeCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.CustodianCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.CustodianCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String getters return the stored text unchanged. A DBNull cell throws instead of
        ''' returning Nothing, so code that reads optional text such as Remarks must be sure the
        ''' cell has a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uploaded is a String cell, not a Boolean. Whatever text is assigned is stored and
        ''' returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.UploadedColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.UploadedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RoundOption and RoundDecPoint are plain Short cells. This class does no rounding with
        ''' them; it only stores and returns the values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundOption() As Short
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RoundOptionColumn),Short)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RoundOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoundDecPoint() As Short
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.RoundDecPointColumn),Short)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.RoundDecPointColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaturityDate follows the same Date pattern as DeclareDate, and a DBNull cell throws
        ''' InvalidCastException when read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrDesc() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ErrDescColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.ErrDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TBasis is Integer (Int32), wider than the Short columns. Assigning a Short to it widens
        ''' implicitly, and an Integer above 32767 fits without overflow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBasis() As Integer
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.TBasisColumn),Integer)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.TBasisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CloseCycle is also Integer. Its getter converts the boxed cell with CType, so DBNull
        ''' throws InvalidCastException in the same way as the other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReinvestmentPrice is Decimal, unlike ExercisePrice, which is Double. The two prices
        ''' therefore round-trip differently through their cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReinvestmentPrice() As Decimal
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.ReinvestmentPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.ReinvestmentPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate and KeyInBy are ordinary cells that the caller must fill. This class does not
        ''' set either of them automatically when the row is created or changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SettleDate and SettleCurr are stored independently. The setters do not check that they
        ''' agree with each other or with ExecuteDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleCurr() As String
            Get
                Return CType(Me(Me.tableBoEqtEvtDeclareTrn.SettleCurrColumn),String)
            End Get
            Set
                Me(Me.tableBoEqtEvtDeclareTrn.SettleCurrColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spGetCorpEvtSplitDataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Builder-only construction, as in the first row class. The cast binds the row to a
        ''' spGetCorpEvtSplitDataDataTable and stores the result in tablespGetCorpEvtSplitData,
        ''' which all the properties below use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' An InvalidCastException here means the row is being built for another kind of table.
            ' This happens before any property can be read.
            Me.tablespGetCorpEvtSplitData = CType(Me.Table,spGetCorpEvtSplitDataDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the first row class, each getter here wraps the read in Try. When the cell holds
        ''' DBNull, CType throws InvalidCastException, which is caught and rethrown as
        ''' StrongTypingException, with the original exception kept as InnerException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EventID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.EventIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, so a failure in this result
                    ' set can be told apart from a failure in a column with the same name
                    ' elsewhere, such as qStockCode.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventID' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter has no Try block. A value the indexer cannot store raises the
                ' DataRow's own exception, not StrongTypingException.
                Me(Me.tablespGetCorpEvtSplitData.EventIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SplitType uses the same guarded read. A DBNull cell gives StrongTypingException with the
        ''' message naming 'SplitType'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SplitType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.SplitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SplitType' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.SplitTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode is read and written with the same pattern. Only the catch of
        ''' InvalidCastException changes the exception type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This qStockCode belongs to spGetCorpEvtSplitData and reads that table's column. It is
        ''' not linked to BoEqtEvtDeclareTrnRow.qStockCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qCPCode has the same guarded getter and unguarded setter as the other String columns
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UFV is Decimal. If the cell is DBNull, reading row.UFV throws StrongTypingException with
        ''' an inner InvalidCastException instead of returning zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UFV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.UFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UFV' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.UFVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SCGrossProceed and SCNetProceed are separate Decimal cells. Neither accessor computes
        ''' one from the other, so each value is exactly what was stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCGrossProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.SCGrossProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCGrossProceed' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.SCGrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.SCNetProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCNetProceed' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.SCNetProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SCTaxDiv and SCTEDiv are read independently. Each getter checks only its own column's
        ''' cell for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCTaxDiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.SCTaxDivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCTaxDiv' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.SCTaxDivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCTEDiv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.SCTEDivColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCTEDiv' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.SCTEDivColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If SCTaxAmt is DBNull, the getter throws StrongTypingException with the message "The
        ''' value for column 'SCTaxAmt' in table 'spGetCorpEvtSplitData' is DBNull."
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCTaxAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.SCTaxAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCTaxAmt' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.SCTaxAmtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SCOthCharges is another Decimal cell. Its setter hands the value straight to the
        ''' indexer, with no range or sign check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCOthCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.SCOthChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCOthCharges' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.SCOthChargesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SCIncPur is the last accessor in this class and follows the same guarded Decimal read as
        ''' the other SC columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCIncPur() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetCorpEvtSplitData.SCIncPurColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCIncPur' in table 'spGetCorpEvtSplitData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetCorpEvtSplitData.SCIncPurColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
