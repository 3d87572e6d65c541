' Part of the DsProGenFo typed DataSet: one table's XML schema provider, the whole
' FENNODEX_AIMS_CorpAction table with its six typed columns, and the SELDALIX_MstJointAcct table's
' constructor. The public constructor names the table and builds its columns through InitClass.
' After Clone or deserialization, InitVars rebinds the cached column fields by name. Rows are
' created through NewRow, which calls NewRowFromBuilder and returns typed rows, and the DataTable
' row notifications are re-raised as typed events. Each GetTypedTableSchema returns a complex type
' for its table and adds the dataset schema to the caller's schema set unless a byte-identical
' copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Security.Permissions
Imports System.Xml.Serialization
Imports System.ComponentModel


Namespace RS_WelneRio
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_MstClntPrd2DataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstClntPrd2Row)
            
            ''' <summary>
            ''' Builds the schema type for SELDALIX_MstClntPrd2 as it appears in XML: a sequence of
            ''' optional, repeatable XML Schema content followed by one required DiffGram element,
            ''' both validated laxly, plus two fixed attributes that name the dataset namespace and
            ''' the table type. As a side effect it makes sure xs holds the whole dataset schema.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' This DsProGenFo instance is made only to read its Namespace and its serializable
                ' schema; none of its tables is filled.
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how XmlSchemaAny expresses zero
                ' to unbounded occurrences of inline schema content.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so the DiffGram element
                ' must appear exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the attribute to the dataset's namespace lets a reader tie the serialized
                ' table back to this dataset.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_MstClntPrd2DataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds schemas for the dataset's
                ' target namespace; otherwise control goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1. Each candidate is then written
                        ' to s2, which is emptied with SetLength(0) first so bytes from an
                        ' earlier, longer candidate cannot remain.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot hold the same bytes, so the byte
                            ' loop runs only for candidates whose length matches.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance together, one byte per test. The loop stops
                                ' when s1 is exhausted or when a byte pair differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its end, the candidate is taken
                                ' as the same schema, and the type is returned without adding a
                                ' second copy to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both streams on every way out: the early Return inside
                        ' the loop, normal completion, or an exception from Write or the
                        ' enumerator.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or no candidate matched, so the
                ' set gains the dataset schema next to the returned type.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class FENNODEX_AIMS_CorpActionDataTable
            Inherits Global.System.Data.TypedTableBase(Of FENNODEX_AIMS_CorpActionRow)
            
            ''' <summary>
            ''' Cached column references for the six columns. InitClass sets them when the table is
            ''' built, and InitVars sets them again after Clone or deserialization. The typed Column
            ''' properties return these fields directly, without a lookup by name.
            ''' </summary>
            Private columnTradeDate As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnPayDate As Global.System.Data.DataColumn
            
            Private columnUnitFaceValue As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnTranPrice As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass. BeginInit and EndInit bracket the column
                ' setup so that initialization finishes as one step.
                MyBase.New
                Me.TableName = "FENNODEX_AIMS_CorpAction"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but no columns or rows, and does
            ''' not run InitClass. table.DataSet is dereferenced, so the source table must belong to
            ''' a DataSet. CaseSensitive, Locale and Namespace are copied only when the source
            ''' overrides its dataset, so values the source inherits remain inherited here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by name, so "en-US" against "de-DE" copies the locale,
                ' while two equal names leave this table inheriting.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied whatever their values.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data.
                ' InitClass is not run on this path, so InitVars must bind the cached fields to
                ' the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TradeDateColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns Nothing until InitClass or InitVars has run, and Nothing if the
                    ' table has no column named TradeDate.
                    Return Me.columnTradeDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPayDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnitFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUnitFaceValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTranPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Browsable(false) keeps this count out of designer property grids. It always
                    ' equals Rows.Count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As FENNODEX_AIMS_CorpActionRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table. An
                    ' out-of-range index throws from Rows, not from this property.
                    Return CType(Me.Rows(index),FENNODEX_AIMS_CorpActionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The Changing and Deleting events fire before a change is applied, and Changed and
            ''' Deleted fire after it, through the On* overrides below.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowChanging As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowChanged As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowDeleting As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event FENNODEX_AIMS_CorpActionRowDeleted As FENNODEX_AIMS_CorpActionRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddFENNODEX_AIMS_CorpActionRow(ByVal row As FENNODEX_AIMS_CorpActionRow)
                ' DataRowCollection.Add throws when the row already belongs to a table, so a row
                ' taken from another table must first be removed there or imported.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddFENNODEX_AIMS_CorpActionRow(ByVal TradeDate As Date, ByVal qStockCode As String, ByVal PayDate As Date, ByVal UnitFaceValue As Decimal, ByVal qFundCode As String, ByVal TranPrice As Double) As FENNODEX_AIMS_CorpActionRow
                ' NewRow returns a detached typed row. The six arguments are placed into ItemArray
                ' by position and the row is then added. For example, qStockCode "ABC",
                ' UnitFaceValue 1.5 and TranPrice 2.25 land at indexes 1, 3 and 5. A qFundCode
                ' longer than 15 characters is rejected while the row is filled.
                Dim rowFENNODEX_AIMS_CorpActionRow As FENNODEX_AIMS_CorpActionRow = CType(Me.NewRow,FENNODEX_AIMS_CorpActionRow)
                Dim columnValuesArray() As Object = New Object() {TradeDate, qStockCode, PayDate, UnitFaceValue, qFundCode, TranPrice}
                rowFENNODEX_AIMS_CorpActionRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowFENNODEX_AIMS_CorpActionRow)
                Return rowFENNODEX_AIMS_CorpActionRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new table through CreateInstance and copies the
                ' schema without data. InitVars then points the clone's cached fields at the
                ' clone's own columns.
                Dim cln As FENNODEX_AIMS_CorpActionDataTable = CType(MyBase.Clone,FENNODEX_AIMS_CorpActionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it needs an empty table of the same type.
                ' Returning the typed class keeps the cast in Clone valid.
                Return New FENNODEX_AIMS_CorpActionDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' DataColumnCollection returns Nothing for an unknown name, so a renamed column
                ' leaves its field Nothing without raising an error. These names must match the
                ' ones used in InitClass.
                Me.columnTradeDate = MyBase.Columns("TradeDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order here fixes the positions used by the ItemArray in the value-taking
                ' AddFENNODEX_AIMS_CorpActionRow overload. Reordering columns here without
                ' reordering that array would store values in the wrong columns.
                Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                ' All columns except qStockCode refuse DBNull. None of them has a default value,
                ' so a row added without those five values set fails with a null-constraint error.
                Me.columnTradeDate.AllowDBNull = false
                ' MaxLength applies to string values. A 51-character stock code or a 16-character
                ' fund code is rejected when it is assigned.
                Me.columnqStockCode.MaxLength = 50
                Me.columnPayDate.AllowDBNull = false
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnTranPrice.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewFENNODEX_AIMS_CorpActionRow() As FENNODEX_AIMS_CorpActionRow
                ' The returned row is detached: it appears in the table only after
                ' AddFENNODEX_AIMS_CorpActionRow(row) is called, and the five non-null columns
                ' must be set before that.
                Return CType(Me.NewRow,FENNODEX_AIMS_CorpActionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow reaches this override through the DataRowBuilder. Because it returns only
                ' typed rows, every cast from Rows to FENNODEX_AIMS_CorpActionRow in this class
                ' holds.
                Return New FENNODEX_AIMS_CorpActionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Gives the base class the row type, which it uses when it needs arrays of this
                ' table's rows.
                Return GetType(FENNODEX_AIMS_CorpActionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, which avoids building
                ' the typed event arguments for nobody. The cast holds because NewRowFromBuilder
                ' creates only FENNODEX_AIMS_CorpActionRow rows.
                If (Not (Me.FENNODEX_AIMS_CorpActionRowChangedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowChanged(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' This is raised before the change is committed. An exception thrown by a handler
                ' propagates out of the change, so the row is not changed.
                MyBase.OnRowChanging(e)
                If (Not (Me.FENNODEX_AIMS_CorpActionRowChangingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowChanging(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised once the row is marked Deleted. At that point its current values can no
                ' longer be read, and only the Original version is available.
                MyBase.OnRowDeleted(e)
                If (Not (Me.FENNODEX_AIMS_CorpActionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowDeleted(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, while its current values are still
                ' readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.FENNODEX_AIMS_CorpActionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent FENNODEX_AIMS_CorpActionRowDeleting(Me, New FENNODEX_AIMS_CorpActionRowChangeEvent(CType(e.Row,FENNODEX_AIMS_CorpActionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveFENNODEX_AIMS_CorpActionRow(ByVal row As FENNODEX_AIMS_CorpActionRow)
                ' Rows.Remove removes the row outright. Unlike Delete on the row, it leaves no
                ' Deleted-state row for change tracking to carry forward.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema construction and duplicate check as the SELDALIX_MstClntPrd2 provider,
            ''' but for this table. The XmlSchemaProviderAttribute on this class names this method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenFo = New DsProGenFo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed type name must match this class's name.
                attribute2.FixedValue = "FENNODEX_AIMS_CorpActionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' An empty or unrelated schema set skips the comparison, so the dataset schema is
                ' always added on that path.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check filters out candidates that differ in size before
                            ' any bytes are compared.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 is fully consumed, the existing entry is treated as this
                                ' dataset's schema, and xs is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed even when the Return inside the loop exits
                        ' early.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adds the dataset schema when no equal copy was found for the namespace, so the
                ' set then holds one copy of it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class SELDALIX_MstJointAcctDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_MstJointAcctRow)
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Follows the same order as the CorpAction constructor: the table name is set
                ' first, then InitClass runs between BeginInit and EndInit.
                MyBase.New
                Me.TableName = "SELDALIX_MstJointAcct"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
