' Exposes one row of the pLorvoVexPositionMstHstSelectMstNProdDetail table inside the DsProGenBo
' DataSet as strongly typed properties, one per column. Each getter reads the untyped DataRow cell
' through the DataColumn object held in the row's tablepLorvoVexPositionMstHstSelectMstNProdDetail
' field and converts it with CType to the property's type. Each setter writes the value back
' through the same indexer. Only DEV_qDerType and DEV_CPCode turn a failed read into a
' StrongTypingException; every other getter lets a DBNull or unconvertible cell surface as the raw
' conversion exception. The table field must be assigned before any property is used, because
' every accessor dereferences it.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Both attributes appear on every property below. DebuggerNonUserCode makes the debugger,
        ''' with Just My Code enabled, step over these accessors. DRAccruedInt is the first of
        ''' several String columns, so its getter relies on the Visual Basic runtime's
        ''' Object-to-String conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                ' Indexing by the DataColumn object avoids a lookup by column name and returns the
                ' row's default version, which is the proposed value while an edit is open and the
                ' current value otherwise. A DBNull cell cannot convert to String, so it throws
                ' InvalidCastException, which is not caught here.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAccruedIntColumn),String)
            End Get
            Set
                ' Writing through the DataRow indexer means the table applies the column's
                ' DataType conversion and constraints and raises its column-changing and
                ' column-changed events before the value is stored.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second String column of the DR/CR pair after DRAccruedInt. It reads and writes
        ''' independently, and nothing in this row compares or links the two values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal property. CType on the boxed cell returns a stored Decimal as-is and converts
        ''' other numeric types or numeric strings. For example, a cell holding the Double 12.5
        ''' reads back as 12.5D, while DBNull or a non-numeric string throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AmortAccreationColumn),Decimal)
            End Get
            Set
                ' The Decimal parameter type means callers cannot pass DBNull through this setter.
                ' Clearing the cell has to go through another route, such as the DataRow indexer.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAmortAccre and CRAmortAccre follow the Decimal AmortAccreation column in the same
        ''' Decimal-then-DR-then-CR grouping used for Diminution below. Each is still a separate
        ''' String column with no derived value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of DRAmortAccre: setting one never touches the other or the AmortAccreation
        ''' amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Third amount column in the Decimal-then-DR/CR pattern. Its read and write rules match
        ''' AmortAccreation, including InvalidCastException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DR and CR strings for Diminution are stored as given. No format or content check happens
        ''' in this property, only whatever the column itself enforces on assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DRDiminutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. A cell holding a number would be converted to its string form by CType
        ''' rather than rejected, while DBNull still throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Conversion to Short rounds a fractional cell value with banker's rounding and throws
        ''' OverflowException outside -32768 to 32767. For example, a stored 2.5 reads back as 2,
        ''' 3.5 as 4, and 40000 fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double property. A Decimal cell converts with possible loss of precision beyond roughly
        ''' 15 to 17 significant digits, so round-tripping an exact Decimal through this property is
        ''' not guaranteed to be exact.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String accessor with the same DBNull behaviour as the other String getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer conversion throws OverflowException above 2147483647. For example, a cell
        ''' holding the Long 3000000000 fails, and a Double 7.5 rounds to 8.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Date returns a DateTime cell directly and parses a String cell using the
        ''' current culture. A DBNull cell throws InvalidCastException, so callers must be sure the
        ''' value is present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Separate Date column from LCD. The row enforces no ordering between the two dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column read with the same conversion rules as qRank. Integer or Decimal cells
        ''' widen or convert implicitly through CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. Like every value-typed property here, it has no way to represent a
        ''' missing value and fails on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another independent Decimal column. None of the Ex-prefixed values is derived from any
        ''' other value in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExPreAcqSC and PreAcqSC are two distinct columns. Writing one does not update the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column read and written directly. Any relationship between it and ExPreAcqSC is
        ''' kept outside this class, if at all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.PreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column. Its value passes through unchanged apart from the Object-to-Decimal
        ''' conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. An empty string and DBNull are different here: an empty string reads back
        ''' normally, while DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as Integer, so the property accepts and returns any Int32. Nothing here limits the
        ''' value to 0 or 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column. The row does not combine it with fRefPrice; each value is stored and read
        ''' on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column. A Single or Decimal cell would be widened or converted by CType, and
        ''' DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column with the same rounding and overflow rules as qIntSector. For example, 32768
        ''' throws OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column with the same conversion rules as LCD. It is separate from Sec_KeyInDate
        ''' further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. It pairs in naming with KeyInDate, but the two columns are written
        ''' independently, and setting one does not stamp the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sec_-prefixed columns such as this one are distinct from their unprefixed counterparts.
        ''' For example, Sec_qIntSector and qIntSector are separate cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sec_qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' First of four String link columns: qEqtLink, qBndLink, qCshLink and qDerLink. Each holds
        ''' its own value, and none is checked against another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEqtLink() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qEqtLinkColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qEqtLinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as qEqtLink, on its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBndLinkColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBndLinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as qEqtLink, on its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshLink() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCshLinkColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCshLinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the four link columns. DBNull here throws on read just like the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qDerLinkColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qDerLinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The string is returned exactly as stored. This property performs no length or
        ''' check-character validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ISINCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ISINCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read through CType. A null cell throws rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetClassColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. Values are not trimmed or normalised on either read or write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockNameColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Row-level String property for the Description column. It has the same DBNull behaviour
        ''' as the other uncaught String getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column distinct from any unprefixed product-type field. It is read and written
        ''' independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sec_qProductType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column. Large integer sizes above 2^53 (9007199254740992) cannot all be held
        ''' exactly as Double.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IssuedSizeColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IssuedSizeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column with the common uncaught DBNull behaviour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIssuerCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIssuerCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column with the same range and rounding rules as qIntSector.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qKLSESectorColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qKLSESectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from qIntSector: reading or writing this column leaves that one untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sec_qIntSector() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read and written without interpretation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. Its value is not checked against any currency list in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column, despite the ID suffix. A numeric cell would be converted to its string
        ''' form by CType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCountryIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as Short, not Boolean, so any Short value is accepted. For example, 2 or -1 are
        ''' stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.InactiveColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.InactiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column with the same overflow rule as CloseCycle.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column, read with CType. A fractional cell would be rounded with banker's
        ''' rounding; for example, 4.5 becomes 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LowCostMVColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LowCostMVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column. Nothing here restricts it to 0 and 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ListedFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ListedFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column with the same unrestricted range as ListedFlag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IslamicFlagColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IslamicFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column separate from KeyInDate. Parsing of a String cell follows the current
        ''' culture.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sec_KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column paired in naming with Sec_KeyInDate. The two are set independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sec_KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike every property above it, this getter translates a conversion failure into the
        ''' DataSet's StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEV_qDerType() As String
            Get
                ' Only the read is guarded. The setter below has no Try block, so its errors
                ' propagate unchanged.
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException from the cast is rethrown as StrongTypingException,
                    ' with the original kept as the inner exception. The message is split into two
                    ' literals joined with &, and the break falls inside the table name, which
                    ' reads whole after concatenation.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_qDerType' in table 'pLorvoVexPositionMstHstSelectMstNProdDe"& _ 
                            "tail' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes go straight to the indexer, exactly as in the unguarded properties.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded in the same way as DEV_qDerType: a failed cast is reported as
        ''' StrongTypingException instead of InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEV_CPCode() As String
            Get
                ' The Try block encloses only the Return. Nothing is retried or defaulted, so the
                ' caller always receives either the string or an exception.
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names DEV_CPCode and the table, and it carries the caught
                    ' exception as the inner exception so the original cast failure stays visible.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_CPCode' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                            "ail' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter is unguarded. Conversion or constraint errors raised by the DataRow
                ' indexer reach the caller directly.
                Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
