' Wraps each table of the DsProAgyBo DataSet in a row class whose properties read and write cells
' through the base DataRow indexer, with CType turning the Object cell into the property's type.
' Each row class whose constructor appears here stores its owning typed table once at
' construction, and every accessor then reaches its column object through that stored table. The
' sales-charge, closing-date, record-total and transaction-agent rows guard their getters against
' DBNull and add IsXNull and SetXNull helpers, while the other rows cast directly with no null
' helpers. The charge-code row and the trailer-commission row are linked by one named relation,
' navigated as parent-to-children on one side and child-to-parent on the other. With Option Strict
' Off these conversions happen at run time, so a cell holding an incompatible value fails only
' when it is read.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _AgentChargeCodeCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' ChargeRate3 is a Double while FixAmt4 and ThresholdAmt4 are Decimal. In VB, Decimal
            ''' times Double yields a Double, so 1000D * 0.015 gives a binary 15 rather than an
            ''' exact Decimal, and combining the rate with the amounts leaves the result in floating
            ''' point unless it is converted back.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ChargeRate3() As Double
                Get
                    ' There is no Try wrapper and no IsChargeRate3Null helper. A DBNull cell
                    ' therefore fails in the conversion itself rather than with a
                    ' StrongTypingException, so callers must know the column is filled or test the
                    ' inherited IsNull first.
                    Return CType(Me(Me.table_AgentChargeCodeCalsavo.ChargeRate3Column),Double)
                End Get
                Set
                    ' The boxed value passes through the DataRow indexer. The indexer converts it
                    ' to the column's DataType, raises the column-changing events and moves an
                    ' Unchanged row to Modified. A value the column cannot hold raises
                    ' ArgumentException there, not in this property.
                    Me(Me.table_AgentChargeCodeCalsavo.ChargeRate3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-ten amounts exact, so 0.10D + 0.20D equals 0.30D, which Double
            ''' addition of 0.1 and 0.2 does not give. This matters when the amount is compared
            ''' against a threshold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FixAmt4() As Decimal
                Get
                    Return CType(Me(Me.table_AgentChargeCodeCalsavo.FixAmt4Column),Decimal)
                End Get
                Set
                    Me(Me.table_AgentChargeCodeCalsavo.FixAmt4Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This column is read with a plain cast like the other amount and rate columns. On a
            ''' new row the cell holds the column's default value, which is DBNull unless the column
            ''' defines one, and reading it then fails in the cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ThresholdAmt4() As Decimal
                Get
                    Return CType(Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt4Column),Decimal)
                End Get
                Set
                    Me(Me.table_AgentChargeCodeCalsavo.ThresholdAmt4Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The fourth rate is a Double like ChargeRate3. Nothing in this row ties a rate to its
            ''' same-numbered threshold or fixed amount, so callers pair ChargeRate4, ThresholdAmt4
            ''' and FixAmt4 by name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ChargeRate4() As Double
                Get
                    Return CType(Me(Me.table_AgentChargeCodeCalsavo.ChargeRate4Column),Double)
                End Get
                Set
                    Me(Me.table_AgentChargeCodeCalsavo.ChargeRate4Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is a plain string column with no null helper. An empty value must be handled by
            ''' testing the inherited IsNull before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_AgentChargeCodeCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_AgentChargeCodeCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is System.DateTime, so the time of day is kept. Two entries on the same day
            ''' compare unequal unless the caller compares their Date parts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_AgentChargeCodeCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_AgentChargeCodeCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the trailer-commission rows whose foreign-key values match this row, through
            ''' the relation the two literal halves spell as
            ''' FK__AgentTrailerCommCalsavo__AgentComCategoryCalsavo. Each returned row's
            ''' _AgentChargeCodeCalsavoRow property navigates back to this row through the same
            ''' name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Get_AgentTrailerCommCalsavoRows() As _AgentTrailerCommCalsavoRow()
                ' A DataRelation can only exist between tables in the same DataSet, so a table
                ' holding no relation of this name makes the method return an empty array instead
                ' of failing.
                If (Me.Table.ChildRelations("FK__AgentTrailerCommCalsavo__AgentCo"& _ 
                        "mCategoryCalsavo") Is Nothing) Then
                    ' An upper bound of -1 creates a zero-length array. Callers can loop over the
                    ' result or read a Length of 0 without first checking for Nothing.
                    Return New _AgentTrailerCommCalsavoRow(-1) {}
                Else
                    ' The relation is looked up a second time by the same name, so both spellings
                    ' must stay identical. The cast assumes the child table returns its rows as an
                    ' array of _AgentTrailerCommCalsavoRow. An array of plain DataRow would fail the
                    ' cast.
                    Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK__AgentTrailerCommCalsavo__AgentCo"& _ 
                                "mCategoryCalsavo")),_AgentTrailerCommCalsavoRow())
                End If
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spCalcCapitalInjSalesChargeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table in its typed form, so accessors reach SalesChargeColumn and
            ''' SalesChargeTaxColumn directly rather than looking columns up by name on each call.
            ''' It is set only in the constructor.
            ''' </summary>
            Private tablespCalcCapitalInjSalesCharge As spCalcCapitalInjSalesChargeDataTable
            
            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, so rows of this type come from
            ''' the owning table's row factory, for example NewRow or a fill. Outside code cannot
            ''' create them with New.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast requires Me.Table to be a spCalcCapitalInjSalesChargeDataTable.
                ' Building this row for any other table throws InvalidCastException here, before
                ' any property can be used.
                Me.tablespCalcCapitalInjSalesCharge = CType(Me.Table,spCalcCapitalInjSalesChargeDataTable)
            End Sub
            
            ''' <summary>
            ''' Unlike the cast-only rows, this column may hold DBNull. The getter therefore
            ''' converts failures, and the class pairs the property with IsSalesChargeNull and
            ''' SetSalesChargeNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SalesCharge() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Every InvalidCastException from the cast is reported as
                        ' StrongTypingException with this DBNull wording, and the original
                        ' exception is kept as the inner exception for diagnosis.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SalesCharge' in table 'spCalcCapitalInjSalesCharge' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' Writing any Decimal replaces a DBNull cell. A Decimal cannot carry null, so
                    ' clearing the column again takes SetSalesChargeNull.
                    Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The tax column is independent of SalesCharge. Either cell can be null while the
            ''' other holds a value, so each one needs its own null test before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SalesChargeTax() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeTaxColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SalesChargeTax' in table 'spCalcCapitalInjSalesCharge' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Call this before reading SalesCharge. It checks the cell through DataRow.IsNull with
            ''' the stored column and does not throw, returning True exactly where the getter would
            ''' raise StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSalesChargeNull() As Boolean
                Return Me.IsNull(Me.tablespCalcCapitalInjSalesCharge.SalesChargeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSalesChargeNull()
                ' Convert.DBNull is the same object as DBNull.Value. After this call
                ' IsSalesChargeNull returns True and the SalesCharge getter throws until a Decimal
                ' is written again.
                Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSalesChargeTaxNull() As Boolean
                ' This is the guard for SalesChargeTax. It reads only the tax cell, so a True
                ' result says nothing about SalesCharge.
                Return Me.IsNull(Me.tablespCalcCapitalInjSalesCharge.SalesChargeTaxColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSalesChargeTaxNull()
                ' Clears only the tax cell and goes through the indexer, so the row's state and
                ' change events behave as they do for a normal write.
                Me(Me.tablespCalcCapitalInjSalesCharge.SalesChargeTaxColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _AgentCampaignCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table in its typed form, set once by the constructor and used by
            ''' every campaign accessor to reach its column objects.
            ''' </summary>
            Private table_AgentCampaignCalsavo As _AgentCampaignCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast requires a _AgentCampaignCalsavoDataTable owner. Any other table makes
                ' construction throw InvalidCastException.
                Me.table_AgentCampaignCalsavo = CType(Me.Table,_AgentCampaignCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' Every column of this row is read with a plain cast and has no null helper, so
            ''' callers rely on the columns being filled or on the inherited IsNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCampaignCode() As String
                Get
                    Return CType(Me(Me.table_AgentCampaignCalsavo.qCampaignCodeColumn),String)
                End Get
                Set
                    Me(Me.table_AgentCampaignCalsavo.qCampaignCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.table_AgentCampaignCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.table_AgentCampaignCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StartDate and EndDate are separate cells. This row performs no check that StartDate
            ''' is not after EndDate, so any such range rule is enforced by whoever writes the
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StartDate() As Date
                Get
                    Return CType(Me(Me.table_AgentCampaignCalsavo.StartDateColumn),Date)
                End Get
                Set
                    Me(Me.table_AgentCampaignCalsavo.StartDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EndDate() As Date
                Get
                    Return CType(Me(Me.table_AgentCampaignCalsavo.EndDateColumn),Date)
                End Get
                Set
                    Me(Me.table_AgentCampaignCalsavo.EndDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Another row class here has a column of the same name, but this row has no relation
            ''' accessor. Matching a campaign to a category is done by comparing the strings
            ''' directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentComCategory() As String
                Get
                    Return CType(Me(Me.table_AgentCampaignCalsavo.qAgentComCategoryColumn),String)
                End Get
                Set
                    Me(Me.table_AgentCampaignCalsavo.qAgentComCategoryColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The adjustment rates are Doubles. Multiplying one by a Decimal amount produces a
            ''' Double, so the result needs converting back to Decimal if exact money arithmetic is
            ''' required.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UpfrontAdjRate() As Double
                Get
                    Return CType(Me(Me.table_AgentCampaignCalsavo.UpfrontAdjRateColumn),Double)
                End Get
                Set
                    Me(Me.table_AgentCampaignCalsavo.UpfrontAdjRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommAdjRate() As Double
                Get
                    Return CType(Me(Me.table_AgentCampaignCalsavo.CommAdjRateColumn),Double)
                End Get
                Set
                    Me(Me.table_AgentCampaignCalsavo.CommAdjRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is free text with no validation in the row. Any code that branches on it must
            ''' compare the stored string exactly, including case and spacing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommCalcBasis() As String
                Get
                    Return CType(Me(Me.table_AgentCampaignCalsavo.CommCalcBasisColumn),String)
                End Get
                Set
                    Me(Me.table_AgentCampaignCalsavo.CommCalcBasisColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_AgentCampaignCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_AgentCampaignCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_AgentCampaignCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_AgentCampaignCalsavo.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pvAgencyClosingDateHstSortDescRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table in its typed form, stored by the constructor for the
            ''' ClosingDate accessor and its null helpers.
            ''' </summary>
            Private tablepvAgencyClosingDateHstSortDesc As pvAgencyClosingDateHstSortDescDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablepvAgencyClosingDateHstSortDesc = CType(Me.Table,pvAgencyClosingDateHstSortDescDataTable)
            End Sub
            
            ''' <summary>
            ''' The closing date is held as a String, not a Date. Comparisons are textual, for
            ''' example "10" sorts before "9" character by character, and turning the text into a
            ''' Date is the caller's job.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ClosingDate() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvAgencyClosingDateHstSortDesc.ClosingDateColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Any cast failure on this column is raised as StrongTypingException with
                        ' the DBNull wording and the original as the inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ClosingDate' in table 'pvAgencyClosingDateHstSortDesc' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvAgencyClosingDateHstSortDesc.ClosingDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsClosingDateNull() As Boolean
                ' Test this before reading ClosingDate. It returns True for a DBNull cell instead
                ' of throwing.
                Return Me.IsNull(Me.tablepvAgencyClosingDateHstSortDesc.ClosingDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetClosingDateNull()
                Me(Me.tablepvAgencyClosingDateHstSortDesc.ClosingDateColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spReCalcAgentBaseCommTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table in its typed form, used by the TotRecords accessor and its
            ''' two null helpers.
            ''' </summary>
            Private tablespReCalcAgentBaseCommTrn As spReCalcAgentBaseCommTrnDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablespReCalcAgentBaseCommTrn = CType(Me.Table,spReCalcAgentBaseCommTrnDataTable)
            End Sub
            
            ''' <summary>
            ''' The count is a 32-bit Integer, so it cannot exceed 2,147,483,647. A null cell is
            ''' reported through IsTotRecordsNull rather than read as 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotRecords() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablespReCalcAgentBaseCommTrn.TotRecordsColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        ' A DBNull or mistyped cell is surfaced as StrongTypingException, so a
                        ' missing count is never mistaken for zero.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotRecords' in table 'spReCalcAgentBaseCommTrn' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespReCalcAgentBaseCommTrn.TotRecordsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotRecordsNull() As Boolean
                Return Me.IsNull(Me.tablespReCalcAgentBaseCommTrn.TotRecordsColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotRecordsNull()
                ' After this call, IsTotRecordsNull returns True and reading TotRecords throws
                ' until an Integer is written.
                Me(Me.tablespReCalcAgentBaseCommTrn.TotRecordsColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _AgentTrailerCommCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table in its typed form, stored once and used by every
            ''' trailer-commission accessor and by the parent-row navigation.
            ''' </summary>
            Private table_AgentTrailerCommCalsavo As _AgentTrailerCommCalsavoDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.table_AgentTrailerCommCalsavo = CType(Me.Table,_AgentTrailerCommCalsavoDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EffectiveDate() As Date
                Get
                    Return CType(Me(Me.table_AgentTrailerCommCalsavo.EffectiveDateColumn),Date)
                End Get
                Set
                    Me(Me.table_AgentTrailerCommCalsavo.EffectiveDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentComCategory() As String
                Get
                    Return CType(Me(Me.table_AgentTrailerCommCalsavo.qAgentComCategoryColumn),String)
                End Get
                Set
                    Me(Me.table_AgentTrailerCommCalsavo.qAgentComCategoryColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Rank is an Integer read with a plain cast. The row applies no ordering or uniqueness
            ''' itself, so any ranking rule across rows is kept by the code that reads or writes
            ''' them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rank() As Integer
                Get
                    Return CType(Me(Me.table_AgentTrailerCommCalsavo.RankColumn),Integer)
                End Get
                Set
                    Me(Me.table_AgentTrailerCommCalsavo.RankColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.table_AgentTrailerCommCalsavo.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.table_AgentTrailerCommCalsavo.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrailerComType() As String
                Get
                    Return CType(Me(Me.table_AgentTrailerCommCalsavo.qTrailerComTypeColumn),String)
                End Get
                Set
                    Me(Me.table_AgentTrailerCommCalsavo.qTrailerComTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BaseFlag is a 16-bit Short, with a range of -32768 to 32767. A caller passing a
            ''' larger Integer from code with Option Strict Off gets an OverflowException during the
            ''' implicit narrowing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BaseFlag() As Short
                Get
                    Return CType(Me(Me.table_AgentTrailerCommCalsavo.BaseFlagColumn),Short)
                End Get
                Set
                    Me(Me.table_AgentTrailerCommCalsavo.BaseFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrailerRate() As Decimal
                Get
                    ' TrailerRate and OvrTrailerRate are Decimal, unlike the Double charge rates
                    ' on _AgentChargeCodeCalsavoRow. Combining them converts between the two types.
                    Return CType(Me(Me.table_AgentTrailerCommCalsavo.TrailerRateColumn),Decimal)
                End Get
                Set
                    ' Setting the rate replaces the cell value. OvrTrailerRate is a separate cell
                    ' and is not changed by this write.
                    Me(Me.table_AgentTrailerCommCalsavo.TrailerRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ThChargeCode() As String
                Get
                    Return CType(Me(Me.table_AgentTrailerCommCalsavo.ThChargeCodeColumn),String)
                End Get
                Set
                    Me(Me.table_AgentTrailerCommCalsavo.ThChargeCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is a second Decimal rate stored beside TrailerRate. Nothing in this row chooses
            ''' between the two, so deciding which one applies is left to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OvrTrailerRate() As Decimal
                Get
                    Return CType(Me(Me.table_AgentTrailerCommCalsavo.OvrTrailerRateColumn),Decimal)
                End Get
                Set
                    Me(Me.table_AgentTrailerCommCalsavo.OvrTrailerRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_AgentTrailerCommCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_AgentTrailerCommCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_AgentTrailerCommCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_AgentTrailerCommCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gets or sets the parent charge-code row. The property shares its name with the row
            ''' type it returns, and it uses the same relation name as
            ''' Get_AgentTrailerCommCalsavoRows so that the two navigations mirror each other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property _AgentChargeCodeCalsavoRow() As _AgentChargeCodeCalsavoRow
                Get
                    ' GetParentRow finds the parent by matching this row's foreign-key values.
                    ' When no parent row matches, the result is Nothing, so callers must check it
                    ' before reading the parent's rates.
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK__AgentTrailerCommCalsavo__AgentCo"& _ 
                                "mCategoryCalsavo")),_AgentChargeCodeCalsavoRow)
                End Get
                Set
                    ' Setting a parent copies its key values into this row's foreign-key columns,
                    ' so assigning a row changes this row's own data. Assigning Nothing sets those
                    ' columns to DBNull. The relation name must match the one used in
                    ' Get_AgentTrailerCommCalsavoRows on the parent side.
                    Me.SetParentRow(value, Me.Table.ParentRelations("FK__AgentTrailerCommCalsavo__AgentCo"& _ 
                                "mCategoryCalsavo"))
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GenerateAgentUTFTrailerHistRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This row class exposes no typed columns. Its cells can only be reached through the
            ''' inherited indexer, by column name or by ordinal.
            ''' </summary>
            Private tablesp_GenerateAgentUTFTrailerHist As sp_GenerateAgentUTFTrailerHistDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast requires a sp_GenerateAgentUTFTrailerHistDataTable owner. Since there
                ' are no accessors, the stored reference is the row's only typed link to its
                ' table.
                Me.tablesp_GenerateAgentUTFTrailerHist = CType(Me.Table,sp_GenerateAgentUTFTrailerHistDataTable)
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class _AgentFundHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table in its typed form, set by the constructor and used by each
            ''' fund-history accessor.
            ''' </summary>
            Private table_AgentFundHst As _AgentFundHstDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.table_AgentFundHst = CType(Me.Table,_AgentFundHstDataTable)
            End Sub
            
            ''' <summary>
            ''' ValueDate is a DateTime read without a null guard. Because the time of day is kept,
            ''' filtering history by day needs the value's Date part.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.table_AgentFundHst.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.table_AgentFundHst.ValueDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.table_AgentFundHst.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.table_AgentFundHst.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This agent code is a plain cast. The same-named column on pGetTranAgentCodeRow may
            ''' be null, so copy from there only after IsqAgentCodeNull returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    Return CType(Me(Me.table_AgentFundHst.qAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.table_AgentFundHst.qAgentCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.table_AgentFundHst.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.table_AgentFundHst.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.table_AgentFundHst.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.table_AgentFundHst.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pGetTranAgentCodeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table in its typed form, stored once for the qAgentCode accessor
            ''' and its null helpers.
            ''' </summary>
            Private tablepGetTranAgentCode As pGetTranAgentCodeDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablepGetTranAgentCode = CType(Me.Table,pGetTranAgentCodeDataTable)
            End Sub
            
            ''' <summary>
            ''' The agent code may be DBNull. The getter converts a cast failure to
            ''' StrongTypingException, so test IsqAgentCodeNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepGetTranAgentCode.qAgentCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAgentCode' in table 'pGetTranAgentCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetTranAgentCode.qAgentCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAgentCodeNull() As Boolean
                ' Returns True for a DBNull cell and does not throw, which makes it the guard to
                ' use before reading qAgentCode.
                Return Me.IsNull(Me.tablepGetTranAgentCode.qAgentCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAgentCodeNull()
                ' Writes DBNull.Value, after which the getter throws until a string is stored
                ' again.
                Me(Me.tablepGetTranAgentCode.qAgentCodeColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_ChangeAgentCodeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This row class has no typed accessors. Its cells can only be reached through the
            ''' inherited indexer, so the stored table reference goes unused by members in this
            ''' class.
            ''' </summary>
            Private tablesp_ChangeAgentCode As sp_ChangeAgentCodeDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast requires a sp_ChangeAgentCodeDataTable owner. Any other table makes
                ' construction throw InvalidCastException.
                Me.tablesp_ChangeAgentCode = CType(Me.Table,sp_ChangeAgentCodeDataTable)
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class _AgentLicenseInfoCalsavoRow
            Inherits Global.System.Data.DataRow
            
        End Class
        
    End Class
    
End Namespace
