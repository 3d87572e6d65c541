Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_WelneRio
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class ReverseRepoREListingDataRow
            Inherits DataRow
            
            ''' <summary>
            ''' The DebuggerNonUserCode attribute makes the debugger step over this member when Just
            ''' My Code is on. A step into it lands back in the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsThresholdNull() As Boolean
                ' Returns True only when the stored value is DBNull. An empty string or a zero
                ' counts as not null. Check this before casting the Threshold value, since a typed
                ' cast cannot produce DBNull.
                Return Me.IsNull(Me.tableReverseRepoREListingData.ThresholdColumn)
            End Function
            
            ''' <summary>
            ''' SetThresholdNull and IsThresholdNull both reach the column through the
            ''' ThresholdColumn reference held on tableReverseRepoREListingData. They therefore act
            ''' on the table that owns this row and need no lookup by column name. If that column's
            ''' AllowDBNull is False, writing DBNull can throw NoNullAllowedException, so this call
            ''' only suits a column that accepts nulls.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetThresholdNull()
                ' Stores DBNull, not Nothing or zero, so IsThresholdNull returns True afterwards.
                ' Like any column assignment, this raises the table's ColumnChanging and
                ' ColumnChanged events and moves an Unchanged row to Modified.
                Me(Me.tableReverseRepoREListingData.ThresholdColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_RPTMSTTRNDetailsRow
            Inherits DataRow
            
            ''' <summary>
            ''' Friend keeps code outside this assembly from calling this. DataRowBuilder has no
            ''' public constructor, so rows of this type come from the table's NewRow or from
            ''' loading data, never from New elsewhere.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The builder carries the owning table and the record slot for the new row.
                ' Passing it to the base constructor is what links this row to that table. The
                ' typed field set below is a typed reference to that same table, not a second copy
                ' of its data.
                MyBase.New(rb)
                ' Must follow MyBase.New, because that is where Me.Table is set from the builder.
                ' The CType throws InvalidCastException if the builder's table is some other
                ' DataTable type.
                Me.tablesp_RPTMSTTRNDetails = CType(Me.Table,sp_RPTMSTTRNDetailsDataTable)
            End Sub
            
            ''' <summary>
            ''' Each property in this row indexes the row by a DataColumn object held on the typed
            ''' table, not by a column name. Renaming a column's ColumnName leaves the property
            ''' working. If a column is removed from the table, the indexer throws
            ''' ArgumentException, because that column no longer belongs to this row's table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' This getter has no DBNull guard. A DBNull in qMasterID makes the cast throw
                    ' a plain InvalidCastException instead of the StrongTypingException that the
                    ' guarded columns raise. qFundCode, qStockCode and Islamic behave the same
                    ' way.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.qMasterIDColumn),String)
                End Get
                Set
                    ' Setting a value raises ColumnChanging and ColumnChanged on the table, and it
                    ' moves an Unchanged row to Modified. RejectChanges restores the earlier value
                    ' until AcceptChanges is called.
                    Me(Me.tablesp_RPTMSTTRNDetails.qMasterIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' Reads the Current version of the row. After an edit and before
                    ' AcceptChanges, the loaded value can still be read through the indexer with
                    ' DataRowVersion.Original, and this property never returns it. Reading a
                    ' Deleted row this way throws DeletedRowInaccessibleException.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.qFundCodeColumn),String)
                End Get
                Set
                    ' If the column has a MaxLength and the string is longer, the assignment
                    ' throws ArgumentException rather than truncating. Callers passing free text
                    ' should check the length before assigning.
                    Me(Me.tablesp_RPTMSTTRNDetails.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' For a String column the stored object is already a String, so the cast just
                    ' returns it. With Option Strict Off, CType on an Object goes through the VB
                    ' runtime conversion routines. Those routines are also what turn a DBNull into
                    ' an InvalidCastException.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.qStockCodeColumn),String)
                End Get
                Set
                    ' Inside a BeginEdit block this write goes to the Proposed version. EndEdit
                    ' commits it and CancelEdit discards it, so a half-filled row can be abandoned
                    ' without touching its Current values.
                    Me(Me.tablesp_RPTMSTTRNDetails.qStockCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property InvType() As String
                Get
                    ' A DBNull in this column makes the cast throw InvalidCastException, which is
                    ' rethrown as StrongTypingException with the original as its inner exception.
                    ' Callers that expect nulls should test IsNull on the table's InvTypeColumn
                    ' first rather than rely on catching this.
                    Try 
                        ' The Catch below depends on this cast throwing InvalidCastException for
                        ' DBNull. Switching it to TryCast would return Nothing for DBNull and
                        ' bypass the Catch entirely, so callers would get Nothing instead of an
                        ' exception.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.InvTypeColumn),String)
                    Catch e As InvalidCastException
                        ' The message names DBNull for every InvalidCastException caught here. The
                        ' inner exception carries the original cast error.
                        Throw New StrongTypingException("The value for column 'InvType' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' An empty string stored here is not DBNull, so the getter returns it without
                    ' throwing.
                    Me(Me.tablesp_RPTMSTTRNDetails.InvTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BondDesc() As String
                Get
                    ' Only InvalidCastException is caught here. Other failures pass out unchanged,
                    ' such as ArgumentException for a column outside this row's table or
                    ' DeletedRowInaccessibleException for a deleted row. Callers cannot treat
                    ' StrongTypingException as the only failure these getters raise.
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.BondDescColumn),String)
                    Catch e As InvalidCastException
                        ' StrongTypingException derives from DataException, so a handler written
                        ' for DataException also catches this null case. InnerException keeps the
                        ' original InvalidCastException for diagnosis.
                        Throw New StrongTypingException("The value for column 'BondDesc' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Unlike the getter, the setter has no Try block. A value the column cannot
                    ' store surfaces as the indexer's own exception, not as StrongTypingException.
                    Me(Me.tablesp_RPTMSTTRNDetails.BondDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' With Option Strict Off, a Boolean or a numeric String assigned to this property is
            ''' converted to Integer before the setter runs. For example, True becomes -1 and "2"
            ''' becomes 2, so loose input is stored without any error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Islamic() As Integer
                Get
                    ' Islamic is read as an Integer with no null guard. A DBNull, or a value the
                    ' cast cannot turn into an Integer, throws InvalidCastException here.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.IslamicColumn),Integer)
                End Get
                Set
                    ' The value is written as a boxed Integer. If the column's DataType is not
                    ' Int32, the table converts the value on write, and a value it cannot convert
                    ' throws ArgumentException from the indexer.
                    Me(Me.tablesp_RPTMSTTRNDetails.IslamicColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AssetClass, InvType, BondDesc, Rating, RatingAgency, SectorName and ACCDesc use the
            ''' guarded String read that wraps a DBNull in StrongTypingException. qMasterID,
            ''' qFundCode and qStockCode are the String properties read without that guard.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AssetClass() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.AssetClassColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AssetClass' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.AssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CType from Object to Decimal goes through the VB runtime conversion. That conversion
            ''' also accepts a boxed Double, Integer or numeric String, so only DBNull or a
            ''' non-numeric value reaches the Catch below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDUnrealisedGnL() As Decimal
                Get
                    Try 
                        ' All the Decimal amount columns follow this pattern. A null amount throws
                        ' rather than reading as 0, so totals over many rows must test each column
                        ' with IsNull first or skip those rows.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedGnLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MTDUnrealisedGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Decimal cannot hold DBNull. To blank this amount, assign DBNull.Value
                    ' through the row's column indexer instead of using this setter.
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedGnLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Example: MTDUnrealisedGnL holds 120.50 and MTDUnrealisedFxGnL holds DBNull. Then
            ''' row.MTDUnrealisedGnL + row.MTDUnrealisedFxGnL throws StrongTypingException while
            ''' reading the second term and never yields 120.50. Testing IsNull on
            ''' MTDUnrealisedFxGnLColumn first and using 0 in its place gives 120.50.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDUnrealisedFxGnL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedFxGnLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MTDUnrealisedFxGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedFxGnLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDUnrealisedAmortAccre() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedAmortAccreColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The message is split over two literals joined with &. Constant strings
                        ' are joined at compile time, so the text is identical to one unbroken
                        ' string. Search logs for the whole message rather than for this source
                        ' line, because the break can fall in the middle of a word.
                        Throw New StrongTypingException("The value for column 'MTDUnrealisedAmortAccre' in table 'sp_RPTMSTTRNDetails' is" & _
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MTDAccruedInterest, YTDAccruedInterest and AccruedInterest are three separate stored
            ''' columns. None is computed from another in this row, and setting one leaves the other
            ''' two unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDAccruedInterest() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDAccruedInterestColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MTDAccruedInterest' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDAccruedInterestColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDECL() As Decimal
                Get
                    Try 
                        ' Decimal keeps 28 to 29 significant digits with no binary rounding. A
                        ' value such as 0.1 stored here reads back exactly, unlike the Double
                        ' columns further down.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDECLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MTDECL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDECLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MTDRealisedGnL and MTDRealisedFXGnL are independent columns. A realised total that
            ''' should include the FX part has to read and add both, and either one may be DBNull on
            ''' its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDRealisedGnL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedGnLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MTDRealisedGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedGnLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDRealisedFXGnL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedFXGnLColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MTDRealisedFXGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedFXGnLColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDRealisedAmortAccre() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAmortAccreColumn),Decimal)
                    Catch e As InvalidCastException
                        ' The same compile-time join as in MTDUnrealisedAmortAccre applies here,
                        ' so the final text reads DBNull with no break.
                        Throw New StrongTypingException("The value for column 'MTDRealisedAmortAccre' in table 'sp_RPTMSTTRNDetails' is DB"& _
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAmortAccreColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDRealisedAccInt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAccIntColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MTDRealisedAccInt' in table 'sp_RPTMSTTRNDetails' is DBNull" & _
                                ".", e)
                    End Try
                End Get
                Set
                    ' Decimal values written here are stored as given, and the row applies no
                    ' rounding to a fixed scale. Writing 1.005D reads back as 1.005.
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAccIntColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property YTDUnrealisedAmortAccre() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.YTDUnrealisedAmortAccreColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'YTDUnrealisedAmortAccre' in table 'sp_RPTMSTTRNDetails' is DB"& _
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.YTDUnrealisedAmortAccreColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property YTDAccruedInterest() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.YTDAccruedInterestColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'YTDAccruedInterest' in table 'sp_RPTMSTTRNDetails' is DBNull."& _
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.YTDAccruedInterestColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    ' Only DBNull is mapped to StrongTypingException. A stored Date.MinValue, or
                    ' any other placeholder date, reads back without error, so a missing date
                    ' encoded that way is not caught here.
                    Try 
                        ' The Date is returned as stored, with whatever Kind the column holds.
                        ' This getter does no time-zone or calendar conversion.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.PurchaseDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PurchaseDate' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' With Option Strict Off, a String assigned to this property is converted to
                    ' Date using the current culture before the setter runs. A day-first culture
                    ' and a month-first culture can read the same digits as different dates.
                    Me(Me.tablesp_RPTMSTTRNDetails.PurchaseDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        ' PurchaseYTM, Coupon and PriceCurr are Double, unlike the Decimal
                        ' amounts. Arithmetic that mixes them with Decimal values needs a
                        ' conversion on one side, and Double keeps only about 15 to 17 significant
                        ' digits.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.PurchaseYTMColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PurchaseYTM' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.PurchaseYTMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Coupon() As Double
                Get
                    Try 
                        ' Example: Coupon is 5.25 and UnitFaceValue is 1000D. Then row.Coupon *
                        ' row.UnitFaceValue gives the Double 5250, because VB widens a Decimal and
                        ' Double pair to Double. Wrapping Coupon in CDec keeps the product a
                        ' Decimal.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.CouponColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Coupon' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.CouponColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Try 
                        ' A Double column can hold NaN and the infinities, and this getter returns
                        ' them without error. Only DBNull throws here, so code that prices from
                        ' this value must test for those cases itself.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.PriceCurrColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PriceCurr' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.PriceCurrColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rating() As String
                Get
                    Try 
                        ' Rating, RatingAgency and SectorName are plain strings. This row applies
                        ' no check that limits them to a fixed set of values.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.RatingColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Rating' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.RatingColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RatingAgency() As String
                Get
                    Try 
                        ' RatingAgency is stored apart from Rating, and this row does not check
                        ' the pair for consistency. A row can hold a rating with a DBNull agency,
                        ' and reading RatingAgency then throws.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.RatingAgencyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RatingAgency' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.RatingAgencyColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SectorName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.SectorNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SectorName' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.SectorNameColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ACCDesc() As String
                Get
                    Try 
                        ' The table's CaseSensitive setting governs Select, row filters and
                        ' constraints. It has no effect on this getter or on string comparisons a
                        ' caller makes on the value it returns.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.ACCDescColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ACCDesc' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.ACCDescColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try 
                        ' A zero UnitFaceValue is returned as 0 like any other number. Code that
                        ' divides by it must check for zero itself, because the getter guards only
                        ' against DBNull.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.UnitFaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        ' CostSC and CostFC are separate stored columns. This row does no
                        ' conversion between them, so each must be written on its own.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.CostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostSC' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.CostSCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.CostFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostFC' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.CostFCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    Try 
                        ' AmortAccreation is stored apart from MTDUnrealisedAmortAccre,
                        ' MTDRealisedAmortAccre and YTDUnrealisedAmortAccre. This row keeps no sum
                        ' or link among them, so each must be written on its own.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.AmortAccreationColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AmortAccreation' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.AmortAccreationColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsExchgColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnrealisedGainsExchg' in table 'sp_RPTMSTTRNDetails' is DBNu"& _
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsExchgColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Try 
                        ' UnrealisedGainsExchg and UnrealisedGainsStock are separate stored
                        ' columns. A total unrealised gain needs both read, and either may be
                        ' DBNull independently of the other.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsStockColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnrealisedGainsStock' in table 'sp_RPTMSTTRNDetails' is DBNu"& _
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Nothing here restricts the sign, so a negative value is stored as given. A
                    ' loss can therefore be kept as a negative gain in this column.
                    Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsStockColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LastMarketValue() As Decimal
                Get
                    Try 
                        ' The value is returned as stored. This row does not recompute it from
                        ' PriceCurr, UnitFaceValue or any other column, so changing those columns
                        ' leaves LastMarketValue as it was.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.LastMarketValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LastMarketValue' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.LastMarketValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.AccruedInterestColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A new column would follow the same shape as this property. It needs its own
                    ' column reference on the typed table, a Decimal or other typed read wrapped
                    ' in the InvalidCastException-to-StrongTypingException Catch, and a plain
                    ' write through the indexer.
                    Me(Me.tablesp_RPTMSTTRNDetails.AccruedInterestColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
