Namespace RS_CALSAVOTran
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class dsCALSAVOBond
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaBndSecurityPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaBndSecurityPdfRow)
            
            ''' <summary>
            ''' Sets the table name before InitClass runs, so a new table already carries its name
            ''' and its EffectiveMaturity column when the constructor returns, and every row built
            ''' afterwards gets that column.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "aaBndSecurityPdf"
                Me.InitClass
            End Sub
            
            ''' <summary>
            ''' Casts the untyped row at the given position to the typed row class. The cast holds
            ''' because NewRowFromBuilder makes every row of this table an aaBndSecurityPdfRow. An
            ''' index outside 0 to Count - 1 throws from Rows before any cast happens.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaBndSecurityPdfRow
                Get
                    Return CType(Me.Rows(index),aaBndSecurityPdfRow)
                End Get
            End Property
            
            Private Sub InitClass()
                ' The column name must match the string that the row's EffectiveMaturity property
                ' looks up. If it does not, that property fails at run time. AllowDBNull is not
                ' set here, so the column keeps the DataColumn default and can hold DBNull.
                Me.Columns.Add("EffectiveMaturity", GetType(Date))
            End Sub
            
            ''' <summary>
            ''' The base table calls this whenever it creates a row, as from NewRow. That is what
            ''' makes every row here the typed class that Item and the typed properties cast to.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaBndSecurityPdfRow(builder)
            End Function
            
            ''' <summary>
            ''' Must name the same class that NewRowFromBuilder returns, so that the row type the
            ''' base table reports agrees with the rows it actually holds.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaBndSecurityPdfRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaBndSecurityPdfRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Declared Friend, so outside code cannot construct rows directly. They come through
            ''' the table's DataRowBuilder, which ties each row to this table and its columns.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
            
            ''' <summary>
            ''' Reads and writes the EffectiveMaturity column by name. When the column holds DBNull,
            ''' the getter throws InvalidCastException, because CType cannot turn DBNull into Date.
            ''' Test IsNull("EffectiveMaturity") before reading.
            ''' </summary>
            Public Property EffectiveMaturity() As Date
                Get
                    Return CType(Me("EffectiveMaturity"),Date)
                End Get
                Set
                    Me("EffectiveMaturity") = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaBNDSecurityRatingPDFDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaBNDSecurityRatingPDFRow)
            
            ''' <summary>
            ''' Unlike the other two tables in this class, this constructor sets only the table name
            ''' and adds no columns.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "aaBNDSecurityRatingPDF"
            End Sub
            
            ''' <summary>
            ''' Returns Rows(index) as the typed row. The cast is valid only because
            ''' NewRowFromBuilder creates an aaBNDSecurityRatingPDFRow for every row of this table.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaBNDSecurityRatingPDFRow
                Get
                    Return CType(Me.Rows(index),aaBNDSecurityRatingPDFRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Supplies the typed row class each time the base table creates a row for this table.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaBNDSecurityRatingPDFRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaBNDSecurityRatingPDFRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaBNDSecurityRatingPDFRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Declared Friend, so rows of this table are built only through its DataRowBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class viewaaBNDSecurityCALSAVODataTable
            Inherits Global.System.Data.TypedTableBase(Of viewaaBNDSecurityCALSAVORow)
            
            ''' <summary>
            ''' Sets the name first and then calls InitClass, so a new instance already has all
            ''' eight columns before any row is created.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "viewaaBNDSecurityCALSAVO"
                Me.InitClass
            End Sub
            
            ''' <summary>
            ''' Same typed cast as the other tables' Item. An out-of-range index throws from Rows.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As viewaaBNDSecurityCALSAVORow
                Get
                    Return CType(Me.Rows(index),viewaaBNDSecurityCALSAVORow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds eight columns, which take ordinal positions 0 to 7 in this order. The row
            ''' properties look them up by these exact names, so renaming a column here without
            ''' changing the matching property string breaks that property.
            ''' </summary>
            Private Sub InitClass()
                Me.Columns.Add("Coupon", GetType(Double))
                ' Frequency, ExcelBasis and Term are Short columns, so their row properties also
                ' use Short and cannot hold values above 32767.
                Me.Columns.Add("Frequency", GetType(Short))
                Me.Columns.Add("ExcelBasis", GetType(Short))
                Me.Columns.Add("Term", GetType(Short))
                ' These are four Date columns. Like the numeric ones, they allow DBNull by
                ' default, so a row can exist with any of them empty.
                Me.Columns.Add("IssueDate", GetType(Date))
                Me.Columns.Add("MaturityDate", GetType(Date))
                Me.Columns.Add("LCD", GetType(Date))
                Me.Columns.Add("NCD", GetType(Date))
            End Sub
            
            ''' <summary>
            ''' Ensures every row this table creates is a viewaaBNDSecurityCALSAVORow, which the
            ''' Item cast and the typed properties depend on.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New viewaaBNDSecurityCALSAVORow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(viewaaBNDSecurityCALSAVORow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class viewaaBNDSecurityCALSAVORow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
            
            ''' <summary>
            ''' Each property in this class maps to the column of the same name. When the column
            ''' holds DBNull, the getter throws InvalidCastException, because CType cannot turn
            ''' DBNull into Double, Short or Date. Check IsNull with the column name before reading.
            ''' </summary>
            Public Property Coupon() As Double
                Get
                    Return CType(Me("Coupon"),Double)
                End Get
                Set
                    ' The setter writes through the DataRow indexer, so the row's normal change
                    ' tracking and row events apply to each assignment.
                    Me("Coupon") = value
                End Set
            End Property
            
            Public Property Frequency() As Short
                Get
                    Return CType(Me("Frequency"),Short)
                End Get
                Set
                    Me("Frequency") = value
                End Set
            End Property
            
            ''' <summary>
            ''' The property type is Short to match the ExcelBasis column added in InitClass.
            ''' Changing one without the other breaks either the cast here or the store in the
            ''' column.
            ''' </summary>
            Public Property ExcelBasis() As Short
                Get
                    Return CType(Me("ExcelBasis"),Short)
                End Get
                Set
                    Me("ExcelBasis") = value
                End Set
            End Property
            
            Public Property Term() As Short
                Get
                    Return CType(Me("Term"),Short)
                End Get
                Set
                    Me("Term") = value
                End Set
            End Property
            
            Public Property IssueDate() As Date
                Get
                    Return CType(Me("IssueDate"),Date)
                End Get
                Set
                    Me("IssueDate") = value
                End Set
            End Property
            
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me("MaturityDate"),Date)
                End Get
                Set
                    Me("MaturityDate") = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and NCD follow the same by-name pattern as the other Date columns.
            ''' </summary>
            Public Property LCD() As Date
                Get
                    Return CType(Me("LCD"),Date)
                End Get
                Set
                    Me("LCD") = value
                End Set
            End Property
            
            Public Property NCD() As Date
                Get
                    Return CType(Me("NCD"),Date)
                End Get
                Set
                    Me("NCD") = value
                End Set
            End Property
        End Class
    End Class
End Namespace
