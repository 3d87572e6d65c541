' Defines part of a typed DataSet: one table whose rows carry position, cost, income, market value
' and exchange-rate fields, all stored as strings, and the start of a second table with its
' constructors and column accessors. The first table builds its columns once in a fixed order. Its
' row-adding overload fills a new row by position in that same order, and its overrides make the
' base DataTable create, clone and report typed rows. A static schema method describes the table
' for XML serialization and adds the dataset's schema to a shared schema set unless a
' byte-identical copy is already there. Option Strict Off lets the file use implicit narrowing
' conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVORateRef
        Inherits Global.System.Data.DataSet
        
        Partial Public Class TmpNorrotorXenosFAMDataTable
            Inherits Global.System.Data.TypedTableBase(Of TmpNorrotorXenosFAMRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting, before a row is marked deleted, with the row already cast
            ''' to TmpNorrotorXenosFAMRow, so handlers can inspect it while its values are still
            ''' readable.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpNorrotorXenosFAMRowDeleting As TmpNorrotorXenosFAMRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the base table has processed the deletion, for the
            ''' same row and action passed to the untyped RowDeleted event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TmpNorrotorXenosFAMRowDeleted As TmpNorrotorXenosFAMRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddTmpNorrotorXenosFAMRow(ByVal row As TmpNorrotorXenosFAMRow)
                ' Rows.Add throws if the row already belongs to this table or to another one. Rows
                ' from NewTmpNorrotorXenosFAMRow are detached, so they can be added once.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Takes one argument per column, in the exact order InitClass adds the columns, and
            ''' returns the row after it has been attached to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddTmpNorrotorXenosFAMRow( _
                        ByVal FundCode As String,  _
                        ByVal SecurityCode As String,  _
                        ByVal SecurityName As String,  _
                        ByVal RefNo As String,  _
                        ByVal BalanceType As String,  _
                        ByVal BaseDate As String,  _
                        ByVal LocalCcy As String,  _
                        ByVal SettlementCcy As String,  _
                        ByVal LS As String,  _
                        ByVal Position As String,  _
                        ByVal BookCostLC As String,  _
                        ByVal BookValueLC As String,  _
                        ByVal AccruedInterestPaidLC As String,  _
                        ByVal ReceivableIncomeLC As String,  _
                        ByVal AccruedDays As String,  _
                        ByVal DaysforaYear As String,  _
                        ByVal CouponEligibleBalance As String,  _
                        ByVal MarketPriceLC As String,  _
                        ByVal MarketValueLC As String,  _
                        ByVal UnrealizedPLLC As String,  _
                        ByVal BaseCcy As String,  _
                        ByVal BookCostBC As String,  _
                        ByVal BookValueBC As String,  _
                        ByVal AccruedInterestPaidBC As String,  _
                        ByVal ReceivableIncomeBC As String,  _
                        ByVal MarketPriceBC As String,  _
                        ByVal MarketValueBC As String,  _
                        ByVal UnrealizedPLBC As String,  _
                        ByVal UnrealizedForexPLBC As String,  _
                        ByVal BookValueExchangeRate As String,  _
                        ByVal MarketValueExchangeRate As String) As TmpNorrotorXenosFAMRow
                ' NewRow goes through NewRowFromBuilder, so the cast to TmpNorrotorXenosFAMRow
                ' always succeeds. The row is detached until Rows.Add below.
                Dim rowTmpNorrotorXenosFAMRow As TmpNorrotorXenosFAMRow = CType(Me.NewRow,TmpNorrotorXenosFAMRow)
                ' The 31 values are listed in the same order as the 31 columns added in InitClass.
                ' ItemArray assigns by ordinal, not by name, so swapping two arguments here or
                ' reordering columns in InitClass silently puts values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {FundCode, SecurityCode, SecurityName, RefNo, BalanceType, BaseDate, LocalCcy, SettlementCcy, LS, Position, BookCostLC, BookValueLC, AccruedInterestPaidLC, ReceivableIncomeLC, AccruedDays, DaysforaYear, CouponEligibleBalance, MarketPriceLC, MarketValueLC, UnrealizedPLLC, BaseCcy, BookCostBC, BookValueBC, AccruedInterestPaidBC, ReceivableIncomeBC, MarketPriceBC, MarketValueBC, UnrealizedPLBC, UnrealizedForexPLBC, BookValueExchangeRate, MarketValueExchangeRate}
                ' Setting ItemArray enforces each column's MaxLength. For example, a 60-character
                ' FundCode throws here, before the row is added, so the table is left unchanged.
                rowTmpNorrotorXenosFAMRow.ItemArray = columnValuesArray
                ' Attaching the row raises the changing and changed events through the overrides
                ' below.
                Me.Rows.Add(rowTmpNorrotorXenosFAMRow)
                Return rowTmpNorrotorXenosFAMRow
            End Function
            
            ''' <summary>
            ''' Returns an independent copy of the table's structure with column fields that point
            ''' at the copy's own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the new instance through CreateInstance, so the result is
                ' already a TmpNorrotorXenosFAMDataTable and the cast does not fail.
                Dim cln As TmpNorrotorXenosFAMDataTable = CType(MyBase.Clone,TmpNorrotorXenosFAMDataTable)
                ' The column fields are per instance. InitVars looks the columns up by name on the
                ' clone, so the typed column properties of the copy refer to its own columns and
                ' not to this table's.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Used by the base class whenever it needs a fresh table of this type, for example
                ' in Clone, so copies keep the typed row behaviour.
                Return New TmpNorrotorXenosFAMDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by name on a table whose columns already exist, as after
            ''' Clone or deserialization. A name not present in Columns yields Nothing for that
            ''' field, so renaming a column in InitClass requires the same change here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup uses the same literal as InitClass. The collection's string indexer
                ' matches the column name, not the field name.
                Me.columnFundCode = MyBase.Columns("FundCode")
                Me.columnSecurityCode = MyBase.Columns("SecurityCode")
                Me.columnSecurityName = MyBase.Columns("SecurityName")
                Me.columnRefNo = MyBase.Columns("RefNo")
                Me.columnBalanceType = MyBase.Columns("BalanceType")
                Me.columnBaseDate = MyBase.Columns("BaseDate")
                Me.columnLocalCcy = MyBase.Columns("LocalCcy")
                Me.columnSettlementCcy = MyBase.Columns("SettlementCcy")
                Me.columnLS = MyBase.Columns("LS")
                Me.columnPosition = MyBase.Columns("Position")
                Me.columnBookCostLC = MyBase.Columns("BookCostLC")
                Me.columnBookValueLC = MyBase.Columns("BookValueLC")
                Me.columnAccruedInterestPaidLC = MyBase.Columns("AccruedInterestPaidLC")
                Me.columnReceivableIncomeLC = MyBase.Columns("ReceivableIncomeLC")
                Me.columnAccruedDays = MyBase.Columns("AccruedDays")
                Me.columnDaysforaYear = MyBase.Columns("DaysforaYear")
                Me.columnCouponEligibleBalance = MyBase.Columns("CouponEligibleBalance")
                Me.columnMarketPriceLC = MyBase.Columns("MarketPriceLC")
                Me.columnMarketValueLC = MyBase.Columns("MarketValueLC")
                Me.columnUnrealizedPLLC = MyBase.Columns("UnrealizedPLLC")
                Me.columnBaseCcy = MyBase.Columns("BaseCcy")
                Me.columnBookCostBC = MyBase.Columns("BookCostBC")
                Me.columnBookValueBC = MyBase.Columns("BookValueBC")
                Me.columnAccruedInterestPaidBC = MyBase.Columns("AccruedInterestPaidBC")
                Me.columnReceivableIncomeBC = MyBase.Columns("ReceivableIncomeBC")
                Me.columnMarketPriceBC = MyBase.Columns("MarketPriceBC")
                Me.columnMarketValueBC = MyBase.Columns("MarketValueBC")
                Me.columnUnrealizedPLBC = MyBase.Columns("UnrealizedPLBC")
                Me.columnUnrealizedForexPLBC = MyBase.Columns("UnrealizedForexPLBC")
                Me.columnBookValueExchangeRate = MyBase.Columns("BookValueExchangeRate")
                Me.columnMarketValueExchangeRate = MyBase.Columns("MarketValueExchangeRate")
            End Sub
            
            ''' <summary>
            ''' Creates each column as a String column in a fixed order, then applies length limits.
            ''' It runs once, from the constructor, while the table has no columns yet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' A null expression makes this a plain stored column, and MappingType.Element
                ' writes its value as a child element when the table is serialized to XML.
                Me.columnFundCode = New Global.System.Data.DataColumn("FundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' The order in which columns are added fixes their ordinal positions. The
                ' ItemArray built in AddTmpNorrotorXenosFAMRow depends on that order.
                MyBase.Columns.Add(Me.columnFundCode)
                Me.columnSecurityCode = New Global.System.Data.DataColumn("SecurityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityCode)
                Me.columnSecurityName = New Global.System.Data.DataColumn("SecurityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSecurityName)
                Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRefNo)
                Me.columnBalanceType = New Global.System.Data.DataColumn("BalanceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBalanceType)
                Me.columnBaseDate = New Global.System.Data.DataColumn("BaseDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseDate)
                Me.columnLocalCcy = New Global.System.Data.DataColumn("LocalCcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLocalCcy)
                Me.columnSettlementCcy = New Global.System.Data.DataColumn("SettlementCcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettlementCcy)
                Me.columnLS = New Global.System.Data.DataColumn("LS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLS)
                Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPosition)
                Me.columnBookCostLC = New Global.System.Data.DataColumn("BookCostLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookCostLC)
                Me.columnBookValueLC = New Global.System.Data.DataColumn("BookValueLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValueLC)
                Me.columnAccruedInterestPaidLC = New Global.System.Data.DataColumn("AccruedInterestPaidLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterestPaidLC)
                Me.columnReceivableIncomeLC = New Global.System.Data.DataColumn("ReceivableIncomeLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReceivableIncomeLC)
                Me.columnAccruedDays = New Global.System.Data.DataColumn("AccruedDays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedDays)
                Me.columnDaysforaYear = New Global.System.Data.DataColumn("DaysforaYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDaysforaYear)
                Me.columnCouponEligibleBalance = New Global.System.Data.DataColumn("CouponEligibleBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCouponEligibleBalance)
                Me.columnMarketPriceLC = New Global.System.Data.DataColumn("MarketPriceLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketPriceLC)
                Me.columnMarketValueLC = New Global.System.Data.DataColumn("MarketValueLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueLC)
                Me.columnUnrealizedPLLC = New Global.System.Data.DataColumn("UnrealizedPLLC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealizedPLLC)
                Me.columnBaseCcy = New Global.System.Data.DataColumn("BaseCcy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCcy)
                Me.columnBookCostBC = New Global.System.Data.DataColumn("BookCostBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookCostBC)
                Me.columnBookValueBC = New Global.System.Data.DataColumn("BookValueBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValueBC)
                Me.columnAccruedInterestPaidBC = New Global.System.Data.DataColumn("AccruedInterestPaidBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterestPaidBC)
                Me.columnReceivableIncomeBC = New Global.System.Data.DataColumn("ReceivableIncomeBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReceivableIncomeBC)
                Me.columnMarketPriceBC = New Global.System.Data.DataColumn("MarketPriceBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketPriceBC)
                Me.columnMarketValueBC = New Global.System.Data.DataColumn("MarketValueBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueBC)
                Me.columnUnrealizedPLBC = New Global.System.Data.DataColumn("UnrealizedPLBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealizedPLBC)
                Me.columnUnrealizedForexPLBC = New Global.System.Data.DataColumn("UnrealizedForexPLBC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealizedForexPLBC)
                Me.columnBookValueExchangeRate = New Global.System.Data.DataColumn("BookValueExchangeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBookValueExchangeRate)
                Me.columnMarketValueExchangeRate = New Global.System.Data.DataColumn("MarketValueExchangeRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMarketValueExchangeRate)
                ' Every column is limited to 50 characters except SecurityName, which allows 150.
                ' A 51-character RefNo or a 151-character SecurityName is rejected when set.
                ' Because amounts, rates and day counts are strings too, the limit applies to
                ' their text form.
                Me.columnFundCode.MaxLength = 50
                Me.columnSecurityCode.MaxLength = 50
                Me.columnSecurityName.MaxLength = 150
                Me.columnRefNo.MaxLength = 50
                Me.columnBalanceType.MaxLength = 50
                Me.columnBaseDate.MaxLength = 50
                Me.columnLocalCcy.MaxLength = 50
                Me.columnSettlementCcy.MaxLength = 50
                Me.columnLS.MaxLength = 50
                Me.columnPosition.MaxLength = 50
                Me.columnBookCostLC.MaxLength = 50
                Me.columnBookValueLC.MaxLength = 50
                Me.columnAccruedInterestPaidLC.MaxLength = 50
                Me.columnReceivableIncomeLC.MaxLength = 50
                Me.columnAccruedDays.MaxLength = 50
                Me.columnDaysforaYear.MaxLength = 50
                Me.columnCouponEligibleBalance.MaxLength = 50
                Me.columnMarketPriceLC.MaxLength = 50
                Me.columnMarketValueLC.MaxLength = 50
                Me.columnUnrealizedPLLC.MaxLength = 50
                Me.columnBaseCcy.MaxLength = 50
                Me.columnBookCostBC.MaxLength = 50
                Me.columnBookValueBC.MaxLength = 50
                Me.columnAccruedInterestPaidBC.MaxLength = 50
                Me.columnReceivableIncomeBC.MaxLength = 50
                Me.columnMarketPriceBC.MaxLength = 50
                Me.columnMarketValueBC.MaxLength = 50
                Me.columnUnrealizedPLBC.MaxLength = 50
                Me.columnUnrealizedForexPLBC.MaxLength = 50
                Me.columnBookValueExchangeRate.MaxLength = 50
                Me.columnMarketValueExchangeRate.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Builds a row that carries this table's schema and typed accessors but is not yet
            ''' counted in Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewTmpNorrotorXenosFAMRow() As TmpNorrotorXenosFAMRow
                ' The returned row is detached. It is not part of the table until it is passed to
                ' AddTmpNorrotorXenosFAMRow or Rows.Add.
                Return CType(Me.NewRow,TmpNorrotorXenosFAMRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by the base NewRow. Returning the typed row here is what lets every cast
                ' of e.Row and NewRow in this class succeed.
                Return New TmpNorrotorXenosFAMRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type to use when it creates typed row arrays, so
                ' results such as Select can be cast to TmpNorrotorXenosFAMRow.
                Return GetType(TmpNorrotorXenosFAMRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first so that handlers of the untyped RowChanged event see
                ' the change before the typed event fires.
                MyBase.OnRowChanged(e)
                ' The check on the backing field skips building the typed event argument when no
                ' handler is attached.
                If (Not (Me.TmpNorrotorXenosFAMRowChangedEvent) Is Nothing) Then
                    RaiseEvent TmpNorrotorXenosFAMRowChanged(Me, New TmpNorrotorXenosFAMRowChangeEvent(CType(e.Row,TmpNorrotorXenosFAMRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the change is committed to the row. The base handler runs first,
                ' and then the typed handlers get the same row and action.
                MyBase.OnRowChanging(e)
                If (Not (Me.TmpNorrotorXenosFAMRowChangingEvent) Is Nothing) Then
                    RaiseEvent TmpNorrotorXenosFAMRowChanging(Me, New TmpNorrotorXenosFAMRowChangeEvent(CType(e.Row,TmpNorrotorXenosFAMRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is already in the Deleted state here, so handlers that read its current
                ' values fail. The original values are still available through the Original
                ' version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.TmpNorrotorXenosFAMRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TmpNorrotorXenosFAMRowDeleted(Me, New TmpNorrotorXenosFAMRowChangeEvent(CType(e.Row,TmpNorrotorXenosFAMRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires while the row is still intact, which is the last point at which handlers
                ' can read its current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.TmpNorrotorXenosFAMRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TmpNorrotorXenosFAMRowDeleting(Me, New TmpNorrotorXenosFAMRowChangeEvent(CType(e.Row,TmpNorrotorXenosFAMRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change at once, so the row leaves the
            ''' table without staying in the Deleted state. A later update therefore has no deletion
            ''' to send for it. It still raises the deleting and deleted events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveTmpNorrotorXenosFAMRow(ByVal row As TmpNorrotorXenosFAMRow)
                ' Throws if the row does not belong to this table.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Returns a complex type describing this table for XML serialization and makes sure
            ''' the dataset's schema is present in xs, adding it only when no byte-identical schema
            ''' with the same target namespace is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created only to read its Namespace and its
                ' serializable schema, so the method does not depend on any existing dataset.
                Dim ds As dsCALSAVORateRef = New dsCALSAVORateRef()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace,
                ' with lax validation, so an inline schema may or may not precede the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the diffgram namespace,
                ' also validated laxly, which is where the row data is expected.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The fixed namespace attribute ties the type to the dataset's namespace, so a
                ' reader can match the table to its schema.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The fixed tableTypeName attribute names the typed table class that a reader
                ' should use to rebuild the table.
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TmpNorrotorXenosFAMDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The comparison below only runs when xs already holds at least one schema with
                ' the dataset's target namespace. Otherwise control goes straight to xs.Add.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1 and reused as the
                        ' reference for every candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate is written, so bytes from a
                            ' longer earlier candidate cannot remain in the stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose serialized lengths differ cannot be identical, so the
                            ' byte loop runs only when the lengths match. For example, 812 bytes
                            ' against 815 bytes skips straight to the next candidate.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left each position at
                                ' the end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step while the bytes are equal. The loop
                                ' ends at the end of s1 or at the first read where the two bytes
                                ' differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The end of s1 is taken as a match. For two 812-byte streams
                                ' whose bytes are all equal, the position reaches 812, the method
                                ' returns without adding a schema, and xs is unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte. The
                ' dataset schema is then added, so the set may end up with more than one schema
                ' for the same namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TmpNorrotorNcmMovementDataTable
            Inherits Global.System.Data.TypedTableBase(Of TmpNorrotorNcmMovementRow)
            
            ''' <summary>
            ''' Builds an empty, named table with its columns already set up, ready for rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The name is set before the columns are built, so the table already carries its
                ' final name during setup.
                Me.TableName = "TmpNorrotorNcmMovement"
                ' Column setup runs between BeginInit and EndInit, so the table finishes its
                ' initialization only after all of the columns are in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying columns or rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive is copied only when the source table overrides its dataset's
                ' setting. A table that follows its dataset keeps following the dataset it is
                ' added to.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, and a locale is copied only when the
                ' table's locale differs from its dataset's.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' The namespace follows the same rule: it is copied only when the source table
                ' sets its own.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied without any condition.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used when a serialized table is rebuilt. The base constructor restores the columns
            ''' from info, so InitVars binds the fields by name instead of building new columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' If the serialized data lacks a column name, the matching field stays Nothing,
                ' and its Column property then returns Nothing.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the field bound by the constructor's setup or by
            ''' InitVars, which lets callers refer to a column without a name lookup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccountNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAccountNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankAccountNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBankAccountName
                End Get
            End Property
            
            ''' <summary>
            ''' Returns this table's own FundCode column, which is separate from the column of the
            ''' same name in TmpNorrotorXenosFAMDataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecurityCurrencyCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SecurityNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSecurityName
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other accessors, this property only exposes the column. Reading or writing
            ''' values goes through the table's rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AlternateSecurityColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAlternateSecurity
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
