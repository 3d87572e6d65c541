' Defines two strongly typed DataTable classes nested in DsProGenAc, each tied to its own typed
' row class. BoAAAACUnitPricingTrnDataTable holds one row per ValueDate and uFundCode pair. It
' offers typed add, find, clone and remove methods, forwards the base row events as typed events,
' and publishes its XML schema through GetTypedTableSchema. aaAAAACFundCalsavoDataTable declares
' its column fields, its constructors and read-only accessors for each column. In both tables,
' InitClass builds the columns for a new table, while InitVars rebinds the column fields by name
' when a table is cloned or deserialized. NewRow reaches NewRowFromBuilder, so every row these
' tables create is already of the typed row class.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_AssetClassPricingService
    
    Partial Public Class DsProGenAc
        Inherits DataSet
        
        Partial Public Class BoAAAACUnitPricingTrnDataTable
            Inherits TypedTableBase(Of BoAAAACUnitPricingTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read the row's current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACUnitPricingTrnRowDeleting As BoAAAACUnitPricingTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the row is marked deleted, so handlers must read
            ''' values through DataRowVersion.Original.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAACUnitPricingTrnRowDeleted As BoAAAACUnitPricingTrnRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAACUnitPricingTrnRow(ByVal row As BoAAAACUnitPricingTrnRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAACUnitPricingTrnRow(ByVal ValueDate As Date, ByVal LastValueDate As Date, ByVal uFundCode As String, ByVal LastNAV As Decimal, ByVal GAV As Decimal, ByVal NAV As Decimal, ByVal MgtFee As Decimal, ByVal TrusteeFee As Decimal, ByVal NewCapital As Decimal, ByVal NewUnits As Decimal, ByVal NAVPerUnit As Decimal, ByVal BuyPrice As Double, ByVal SellPrice As Double, ByVal UnitsBF As Decimal, ByVal UnitsCF As Decimal, ByVal CapitalBF As Decimal, ByVal MgtFeeBF As Decimal, ByVal TrusteeFeeBF As Decimal, ByVal CapitalCF As Decimal, ByVal MgtFeeCF As Decimal, ByVal TrusteeFeeCF As Decimal, ByVal MgtFeeRate As Double, ByVal TrusteeFeeRate As Double, ByVal Margin As Double, ByVal Check1 As Decimal, ByVal PubPriceRnding As Integer, ByVal CloseFlag As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAACUnitPricingTrnRow
                Dim rowBoAAAACUnitPricingTrnRow As BoAAAACUnitPricingTrnRow = CType(Me.NewRow,BoAAAACUnitPricingTrnRow)
                ' The array holds 29 values, one per column, so index 0 is ValueDate, index 2 is
                ' uFundCode and index 26 is CloseFlag. Each value is converted to its column's
                ' type on assignment, so a value that cannot be converted throws here.
                Dim columnValuesArray() As Object = New Object() {ValueDate, LastValueDate, uFundCode, LastNAV, GAV, NAV, MgtFee, TrusteeFee, NewCapital, NewUnits, NAVPerUnit, BuyPrice, SellPrice, UnitsBF, UnitsCF, CapitalBF, MgtFeeBF, TrusteeFeeBF, CapitalCF, MgtFeeCF, TrusteeFeeCF, MgtFeeRate, TrusteeFeeRate, Margin, Check1, PubPriceRnding, CloseFlag, KeyInDate, KeyInBy}
                ' Values are set while the row is still detached, so the key and null checks only
                ' run at Rows.Add on the next line.
                rowBoAAAACUnitPricingTrnRow.ItemArray = columnValuesArray
                ' If the primary key or a null rule is broken, Rows.Add throws and the row stays
                ' detached. The row is returned only when the add succeeds.
                Me.Rows.Add(rowBoAAAACUnitPricingTrnRow)
                Return rowBoAAAACUnitPricingTrnRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateuFundCode(ByVal ValueDate As Date, ByVal uFundCode As String) As BoAAAACUnitPricingTrnRow
                ' Rows.Find works only because InitClass makes ValueDate plus uFundCode the
                ' primary key. The key values must come in that order. Returns Nothing when no row
                ' matches, and uFundCode is compared using the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {ValueDate, uFundCode}),BoAAAACUnitPricingTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone copies the schema into an instance made by CreateInstance, so the
                ' cast holds. The copy's column fields stay unset until InitVars binds them to its
                ' columns by name.
                Dim cln As BoAAAACUnitPricingTrnDataTable = CType(MyBase.Clone,BoAAAACUnitPricingTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Base Clone and Copy call this to get an empty instance of the typed class rather
                ' than a plain DataTable.
                Return New BoAAAACUnitPricingTrnDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnLastValueDate = MyBase.Columns("LastValueDate")
                Me.columnuFundCode = MyBase.Columns("uFundCode")
                Me.columnLastNAV = MyBase.Columns("LastNAV")
                Me.columnGAV = MyBase.Columns("GAV")
                Me.columnNAV = MyBase.Columns("NAV")
                Me.columnMgtFee = MyBase.Columns("MgtFee")
                Me.columnTrusteeFee = MyBase.Columns("TrusteeFee")
                Me.columnNewCapital = MyBase.Columns("NewCapital")
                Me.columnNewUnits = MyBase.Columns("NewUnits")
                Me.columnNAVPerUnit = MyBase.Columns("NAVPerUnit")
                Me.columnBuyPrice = MyBase.Columns("BuyPrice")
                Me.columnSellPrice = MyBase.Columns("SellPrice")
                Me.columnUnitsBF = MyBase.Columns("UnitsBF")
                Me.columnUnitsCF = MyBase.Columns("UnitsCF")
                Me.columnCapitalBF = MyBase.Columns("CapitalBF")
                Me.columnMgtFeeBF = MyBase.Columns("MgtFeeBF")
                Me.columnTrusteeFeeBF = MyBase.Columns("TrusteeFeeBF")
                Me.columnCapitalCF = MyBase.Columns("CapitalCF")
                Me.columnMgtFeeCF = MyBase.Columns("MgtFeeCF")
                Me.columnTrusteeFeeCF = MyBase.Columns("TrusteeFeeCF")
                Me.columnMgtFeeRate = MyBase.Columns("MgtFeeRate")
                Me.columnTrusteeFeeRate = MyBase.Columns("TrusteeFeeRate")
                Me.columnMargin = MyBase.Columns("Margin")
                Me.columnCheck1 = MyBase.Columns("Check1")
                Me.columnPubPriceRnding = MyBase.Columns("PubPriceRnding")
                Me.columnCloseFlag = MyBase.Columns("CloseFlag")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls sets each column's position, which
                ' AddBoAAAACUnitPricingTrnRow relies on when it assigns ItemArray.
                Me.columnValueDate = New DataColumn("ValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnLastValueDate = New DataColumn("LastValueDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastValueDate)
                Me.columnuFundCode = New DataColumn("uFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnuFundCode)
                Me.columnLastNAV = New DataColumn("LastNAV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastNAV)
                Me.columnGAV = New DataColumn("GAV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGAV)
                Me.columnNAV = New DataColumn("NAV", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAV)
                Me.columnMgtFee = New DataColumn("MgtFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMgtFee)
                Me.columnTrusteeFee = New DataColumn("TrusteeFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFee)
                Me.columnNewCapital = New DataColumn("NewCapital", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewCapital)
                Me.columnNewUnits = New DataColumn("NewUnits", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNewUnits)
                Me.columnNAVPerUnit = New DataColumn("NAVPerUnit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAVPerUnit)
                Me.columnBuyPrice = New DataColumn("BuyPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBuyPrice)
                Me.columnSellPrice = New DataColumn("SellPrice", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSellPrice)
                Me.columnUnitsBF = New DataColumn("UnitsBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsBF)
                Me.columnUnitsCF = New DataColumn("UnitsCF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitsCF)
                Me.columnCapitalBF = New DataColumn("CapitalBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapitalBF)
                Me.columnMgtFeeBF = New DataColumn("MgtFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMgtFeeBF)
                Me.columnTrusteeFeeBF = New DataColumn("TrusteeFeeBF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeBF)
                Me.columnCapitalCF = New DataColumn("CapitalCF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCapitalCF)
                Me.columnMgtFeeCF = New DataColumn("MgtFeeCF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMgtFeeCF)
                Me.columnTrusteeFeeCF = New DataColumn("TrusteeFeeCF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeCF)
                Me.columnMgtFeeRate = New DataColumn("MgtFeeRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMgtFeeRate)
                Me.columnTrusteeFeeRate = New DataColumn("TrusteeFeeRate", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrusteeFeeRate)
                Me.columnMargin = New DataColumn("Margin", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMargin)
                Me.columnCheck1 = New DataColumn("Check1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCheck1)
                Me.columnPubPriceRnding = New DataColumn("PubPriceRnding", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPubPriceRnding)
                Me.columnCloseFlag = New DataColumn("CloseFlag", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseFlag)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the primary key, which Rows.Find needs. The
                ' key is composite, so two rows may share a ValueDate if their uFundCode values
                ' differ, but a second row with the same ValueDate and uFundCode is rejected.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnValueDate, Me.columnuFundCode}, true))
                ' No column allows nulls, and none sets a default. A row from NewRow starts with
                ' DBNull in every column, so every column must be set before the row is added, or
                ' the add fails.
                Me.columnValueDate.AllowDBNull = false
                Me.columnLastValueDate.AllowDBNull = false
                Me.columnuFundCode.AllowDBNull = false
                ' A uFundCode longer than 15 characters is rejected when assigned, which keeps the
                ' key within this limit.
                Me.columnuFundCode.MaxLength = 15
                Me.columnLastNAV.AllowDBNull = false
                Me.columnGAV.AllowDBNull = false
                Me.columnNAV.AllowDBNull = false
                Me.columnMgtFee.AllowDBNull = false
                Me.columnTrusteeFee.AllowDBNull = false
                Me.columnNewCapital.AllowDBNull = false
                Me.columnNewUnits.AllowDBNull = false
                Me.columnNAVPerUnit.AllowDBNull = false
                Me.columnBuyPrice.AllowDBNull = false
                Me.columnSellPrice.AllowDBNull = false
                Me.columnUnitsBF.AllowDBNull = false
                Me.columnUnitsCF.AllowDBNull = false
                Me.columnCapitalBF.AllowDBNull = false
                Me.columnMgtFeeBF.AllowDBNull = false
                Me.columnTrusteeFeeBF.AllowDBNull = false
                Me.columnCapitalCF.AllowDBNull = false
                Me.columnMgtFeeCF.AllowDBNull = false
                Me.columnTrusteeFeeCF.AllowDBNull = false
                Me.columnMgtFeeRate.AllowDBNull = false
                Me.columnTrusteeFeeRate.AllowDBNull = false
                Me.columnMargin.AllowDBNull = false
                Me.columnCheck1.AllowDBNull = false
                Me.columnPubPriceRnding.AllowDBNull = false
                Me.columnCloseFlag.AllowDBNull = false
                ' CloseFlag holds exactly one character: it is non-null with MaxLength 1, so both
                ' an empty value and a longer string fail.
                Me.columnCloseFlag.MaxLength = 1
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy is limited to 20 characters.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAACUnitPricingTrnRow() As BoAAAACUnitPricingTrnRow
                Return CType(Me.NewRow,BoAAAACUnitPricingTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this, so every row the table makes is a BoAAAACUnitPricingTrnRow.
                ' That is why the CType casts on new rows and event rows cannot fail.
                Return New BoAAAACUnitPricingTrnRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' The base class uses this type when it needs the row type, for example to build
                ' typed row arrays.
                Return GetType(BoAAAACUnitPricingTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before the typed event. The typed event object is only built when a typed
                ' handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAACUnitPricingTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAACUnitPricingTrnRowChanged(Me, New BoAAAACUnitPricingTrnRowChangeEvent(CType(e.Row,BoAAAACUnitPricingTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' This runs before the change is applied. An exception thrown by a handler
                ' propagates to the code making the change.
                If (Not (Me.BoAAAACUnitPricingTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAACUnitPricingTrnRowChanging(Me, New BoAAAACUnitPricingTrnRowChangeEvent(CType(e.Row,BoAAAACUnitPricingTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAACUnitPricingTrnRowDeletedEvent) Is Nothing) Then
                    ' At this point the row's state is Deleted, so reading its current values from
                    ' a handler throws. Handlers must use the original version.
                    RaiseEvent BoAAAACUnitPricingTrnRowDeleted(Me, New BoAAAACUnitPricingTrnRowChangeEvent(CType(e.Row,BoAAAACUnitPricingTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAACUnitPricingTrnRowDeletingEvent) Is Nothing) Then
                    ' The row is still intact here, so handlers can read every column before the
                    ' delete happens.
                    RaiseEvent BoAAAACUnitPricingTrnRowDeleting(Me, New BoAAAACUnitPricingTrnRowChangeEvent(CType(e.Row,BoAAAACUnitPricingTrnRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAACUnitPricingTrnRow(ByVal row As BoAAAACUnitPricingTrnRow)
                ' Rows.Remove deletes the row and accepts that change at once, so no Deleted row
                ' is left behind for an adapter to send. Use the row's Delete method when the
                ' deletion must be kept as a pending change.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A new DsProGenAc instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As DsProGenAc = New DsProGenAc()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the inline schema elements
                ' optional and unbounded.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 requires at least one DiffGram element. MaxOccurs is not set here.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAACUnitPricingTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' This is the schema that gets compared against, and possibly added to, the set.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for this namespace are they written out and
                ' compared byte for byte. Otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once, and each candidate schema is then
                        ' compared with these bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is cleared before each candidate is written, so leftover bytes
                            ' from the previous candidate cannot spoil the length check or the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different length cannot be identical, so only those of
                            ' equal length are read byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the end of s1 or at
                                ' the first unequal byte. For example, two 1000-byte schemas that
                                ' differ at byte 500 stop with Position 500, not 1000.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The type is
                                ' returned without adding dsSchema, so the set does not get a
                                ' second copy of it.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early return too, so both streams are closed on every path
                        ' out of the Try.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no identical schema was found, including when the namespace held
                ' only schemas that differ.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaAAAACFundCalsavoDataTable
            Inherits TypedTableBase(Of aaAAAACFundCalsavoRow)
            
            ''' <summary>
            ''' These column fields are Nothing until InitClass builds the columns or InitVars binds
            ''' them to the table's existing columns.
            ''' </summary>
            Private columnuFundCode As DataColumn
            
            Private columnuFundName As DataColumn
            
            Private columnuFundCurrency As DataColumn
            
            Private columnMgtFeeRate As DataColumn
            
            Private columnTrusteeFeeRate As DataColumn
            
            Private columnuFundMargin As DataColumn
            
            Private columnActive As DataColumn
            
            Private columnqPoolID As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass. BeginInit and EndInit bracket the column
                ' setup, which defers validation until the schema is complete.
                Me.TableName = "aaAAAACFundCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies only the table-level settings and creates no columns, so the column
                ' fields stay Nothing until InitVars runs. The source table must belong to a
                ' DataSet, because its DataSet property is read.
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity, Locale and Namespace are copied only where they differ from
                ' the owning DataSet. Otherwise this table keeps the values it would take from its
                ' own DataSet.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name, so two CultureInfo objects for the
                ' same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the schema and rows from the serialized data.
                ' InitVars then binds the typed column fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property uFundCodeColumn() As DataColumn
                Get
                    ' Each column accessor returns its stored field, which is Nothing if neither
                    ' InitClass nor InitVars has run.
                    Return Me.columnuFundCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property uFundNameColumn() As DataColumn
                Get
                    Return Me.columnuFundName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property uFundCurrencyColumn() As DataColumn
                Get
                    Return Me.columnuFundCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MgtFeeRateColumn() As DataColumn
                Get
                    Return Me.columnMgtFeeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrusteeFeeRateColumn() As DataColumn
                Get
                    Return Me.columnTrusteeFeeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property uFundMarginColumn() As DataColumn
                Get
                    Return Me.columnuFundMargin
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveColumn() As DataColumn
                Get
                    Return Me.columnActive
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPoolIDColumn() As DataColumn
                Get
                    Return Me.columnqPoolID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted that have not been accepted yet, so
                    ' it can be higher than the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
