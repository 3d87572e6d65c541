' Strongly typed access to the columns of one result row in the DsProGenBo DataSet, so callers
' read and write cells as Double, Short, Integer, Decimal, String, Date or Boolean instead of
' Object. Each property goes straight through the DataRow indexer with the matching column object
' of the row's table, so values, change tracking and table constraints are shared with any untyped
' access to the same row. The first group of properties casts the stored Object with no guard. The
' later ones catch the InvalidCastException that a DBNull cell causes and rethrow it as a
' StrongTypingException that names the column and the table. Nothing here checks for DBNull in
' advance, so a caller that may meet empty cells has to test the cell before reading the property.
Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Two attributes, repeated on each property in this class: DebuggerNonUserCode makes
            ''' the debugger step over the accessor bodies, so a cast failure is reported at the
            ''' caller's line, and GeneratedCode tags the member with the tool that produced it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    ' The cell is read as Object and converted with CType, so the column's stored
                    ' value must convert to Double. There is no Try here, so a DBNull cell escapes
                    ' as the plain cast failure rather than a StrongTypingException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.fRefPriceColumn),Double)
                End Get
                Set
                    ' The setter hands the boxed value to the DataRow indexer, which converts it
                    ' to the column's DataType and applies the table's constraints, so a rejected
                    ' value throws here and not at a later save.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.fRefPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' Short holds only -32768 through 32767, so the stored value must fit that
                    ' range for the CType conversion to succeed.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.iDeltaColumn),Short)
                End Get
                Set
                    ' The Short is boxed before it reaches the indexer. Reading it back through
                    ' the getter gives the same number, because the column value is cast straight
                    ' back to Short.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.iDeltaColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    ' ValFlag is exposed as a full Integer and the code puts no limit on its
                    ' range. Any meaning of particular values belongs to the code that reads or
                    ' writes this row.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValFlagColumn),Integer)
                End Get
                Set
                    ' The assignment marks the row as modified in the DataSet's change tracking
                    ' when the row is attached to a table, just as an untyped write through the
                    ' indexer would.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ValFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    ' Duration comes back as a Double, so fractional values keep binary
                    ' floating-point precision. A value such as 0.1 is held only approximately.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DurationColumn),Double)
                End Get
                Set
                    ' As with the other value-type setters, a caller has no way to store DBNull
                    ' through this property, because a Double parameter always carries a number.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DurationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    ' MaturityProfit is read as Decimal, which keeps base-10 fractions exact,
                    ' unlike the Double columns above. An amount like 0.10 comes back exactly as
                    ' written.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityProfitColumn),Decimal)
                End Get
                Set
                    ' The Decimal is boxed into the cell unchanged, so scale and precision are
                    ' limited only by the column's DataType and any database-side type.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityProfitColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    ' This String read has no Try, so a DBNull in qInvType reaches the caller as
                    ' the raw conversion error, without the column-named message that the guarded
                    ' properties further down produce.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qInvTypeColumn),String)
                End Get
                Set
                    ' A String assignment goes straight to the indexer, and no length or content
                    ' check is made here, so any MaxLength rule on the column is enforced by the
                    ' DataColumn itself.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qInvTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BCC() As String
                Get
                    ' BCC is read the same unguarded way as qInvType, so code that may see an
                    ' empty cell must test it before calling this getter.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BCCColumn),String)
                End Get
                Set
                    ' The setter accepts any String the column allows. The value is stored as
                    ' given, without trimming or changing case.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.BCCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' KeyInDate converts the cell to Date, the .NET DateTime. Any time-zone
                    ' handling is whatever the stored DateTime carries, because no conversion is
                    ' done here.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInDateColumn),Date)
                End Get
                Set
                    ' The Date is stored as is, so its time part is kept along with the day.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' KeyInBy is the last of the unguarded reads. From qStockCode1 onward, each
                    ' getter wraps its cast in Try.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInByColumn),String)
                End Get
                Set
                    ' Writing KeyInBy has no effect on KeyInDate, and the same holds for every
                    ' pair of properties here, because each one touches only its own column.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode1() As String
                Get
                    ' From here on, each getter wraps its cast in Try, so a DBNull cell is
                    ' reported with the column and table named instead of a bare cast error.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCode1Column),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is built from two literals joined with & _, which together
                        ' give the full table name: "...HoldingSelec" & "t" yields
                        ' "...HoldingSelect". The original InvalidCastException is kept as the
                        ' inner exception.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode1' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setters are not guarded. Only reads are wrapped, because only a read can hit
                    ' a DBNull that cannot convert.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCode1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEqtLink() As String
                Get
                    Try 
                        ' Only InvalidCastException is caught. Any other exception from the
                        ' indexer, for example one for a column that does not belong to the row's
                        ' table, passes through unchanged.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qEqtLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The split here falls after the full table name, so the second literal
                        ' adds only the closing quote: "...HoldingSelect" & "'" gives
                        ' "...HoldingSelect' is DBNull.".
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qEqtLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBndLink() As String
                Get
                    Try 
                        ' qBndLink follows the same guarded pattern as qEqtLink. A null cell
                        ' throws instead of returning Nothing or an empty string.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qBndLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qBndLink' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a String here leaves the row's other link columns untouched. Each
                    ' setter writes a single cell.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qBndLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshLink() As String
                Get
                    Try 
                        ' For qCshLink a caller gets either the stored String or a
                        ' StrongTypingException, never Nothing, unless the cell itself holds a
                        ' null reference rather than DBNull.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qCshLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value goes through the indexer like every other setter, so changing
                    ' qCshLink sets the row's state to Modified when the row is unchanged and
                    ' attached to a table.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qCshLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerLink() As String
                Get
                    Try 
                        ' The guarded read for qDerLink converts the cell to String. A DBNull cell
                        ' fails this conversion and is rethrown by the Catch below.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qDerLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter writes qDerLink only. No link column is checked against another
                    ' here, so keeping them consistent is up to the caller.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qDerLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    Try 
                        ' ISINCode is returned exactly as stored, and this getter does no format
                        ' or checksum validation.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ISINCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Likewise, the setter accepts any String that the column's own rules allow.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ISINCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        ' qAssetClass and ComplianceAssetClass are separate columns, each read
                        ' independently. Neither getter falls back to the other when its own cell
                        ' is empty.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write is immediate and unvalidated at this level. Constraints on the
                    ' column or table apply when the indexer runs.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qAssetClassColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ComplianceAssetClass() As String
                Get
                    Try 
                        ' This message is split mid-name, "...GetEq" & "tHoldingSelect", and the
                        ' two parts join into the same full table name used in the other messages.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ComplianceAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ComplianceAssetClass' in table 'pvLorvoVexPositionMstHstGetEq"& _ 
                                "tHoldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ComplianceAssetClassColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        ' StockName uses the standard guarded read. A caller that may see a
                        ' missing name must check the cell for DBNull before reading this
                        ' property, because reading it throws.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The name is stored as given. Because only the indexer's own checks apply, an
                    ' empty string is a valid value here and is distinct from DBNull.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        ' Description follows the same DBNull-to-StrongTypingException path, with
                        ' the split placed after the full table name.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType1() As String
                Get
                    Try 
                        ' qProductType1 is read as a String with no parsing, so any coded values
                        ' it holds are passed to the caller untouched.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qProductType1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType1' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qProductType1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IssuedSize() As Double
                Get
                    Try 
                        ' IssuedSize is the only guarded Double in this class. A DBNull cell
                        ' throws StrongTypingException rather than returning 0.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.IssuedSizeColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Double assignment always supplies a number, so this property can never put
                    ' the cell back to DBNull.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.IssuedSizeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerCode() As String
                Get
                    Try 
                        ' qIssuerCode is returned as stored. Any lookup of the issuer it refers to
                        ' happens elsewhere.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIssuerCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIssuerCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    Try 
                        ' qKLSESector converts to Short, so the stored value must lie within
                        ' -32768 to 32767. A DBNull cell is reported by the Catch below.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qKLSESectorColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qKLSESectorColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector1() As Short
                Get
                    Try 
                        ' qIntSector1 is read the same way as qKLSESector. The two sector columns
                        ' are independent and neither derives from the other.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIntSector1Column),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector1' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Short is boxed and passed to the indexer, and the column's DataType
                    ' decides whether it is accepted as is.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qIntSector1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Try 
                        ' qAssetAccType is a String read under the usual DBNull guard.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        ' StockCurrency is returned exactly as stored, with no case change or
                        ' check against a currency list.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Try 
                        ' qCountryID comes back as a String even though its name suggests an
                        ' identifier, because the cast targets String.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qCountryIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qCountryIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    Try 
                        ' Inactive is typed Short, not Boolean, so a caller compares it as a
                        ' number. The code only fixes its width, not which numbers are allowed.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.InactiveColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Short can be stored. The setter does not restrict it to particular
                    ' values such as 0 and 1.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.InactiveColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCycle() As Integer
                Get
                    Try 
                        ' StockCycle converts to Integer. A DBNull cell throws
                        ' StrongTypingException rather than defaulting to 0.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockCycleColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.StockCycleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LowCostMV() As Integer
                Get
                    Try 
                        ' LowCostMV is typed Integer, so this getter returns it with no fractional
                        ' part.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.LowCostMVColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.LowCostMVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ListedFlag() As Short
                Get
                    Try 
                        ' ListedFlag and IslamicFlag are both Short, like Inactive, and each is
                        ' read on its own with the same DBNull guard.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ListedFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.ListedFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    Try 
                        ' IslamicFlag has no link to ListedFlag in this code. Either can be DBNull
                        ' while the other holds a value.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.IslamicFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.IslamicFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate1() As Date
                Get
                    Try 
                        ' KeyInDate1 is a separate guarded Date column. Unlike KeyInDate, which is
                        ' read without a guard, a DBNull here gives a StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInDate1Column),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate1' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInDate1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy1() As String
                Get
                    Try 
                        ' KeyInBy1 pairs with KeyInDate1 by name only. No code here keeps the two
                        ' in step, so one can be set while the other stays DBNull.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInBy1Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy1' in table 'pvLorvoVexPositionMstHstGetEqtHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.KeyInBy1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebatableFlag() As Boolean
                Get
                    Try 
                        ' RebatableFlag is the only Boolean property in this class. A DBNull cell
                        ' throws rather than reading as False.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RebatableFlagColumn),Boolean)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RebatableFlag' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Boolean is boxed and stored, and a later read returns True or False only
                    ' while the cell is not DBNull.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RebatableFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RebateFeeRate() As Decimal
                Get
                    Try 
                        ' RebateFeeRate is read as Decimal, which keeps rates like 0.0125 exact.
                        ' No scaling, for example between percent and fraction, is applied here.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RebateFeeRateColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RebateFeeRate' in table 'pvLorvoVexPositionMstHstGetEqtHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The rate is stored as given, with no range check, so a negative value is
                    ' accepted here and any limit must come from the column or the caller.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.RebateFeeRateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
