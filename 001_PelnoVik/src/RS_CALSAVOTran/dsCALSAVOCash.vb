Namespace RS_CALSAVOTran
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class dsCALSAVOCash
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaCshSecurityPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaCshSecurityPdfRow)
            
            ''' <summary>
            ''' Sets only the table name. This table adds no columns of its own here, and its row
            ''' class exposes no typed column properties.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "aaCshSecurityPdf"
            End Sub
            
            ''' <summary>
            ''' Returns the row at the given position as aaCshSecurityPdfRow. An index outside 0 to
            ''' Count - 1 throws before the cast happens.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaCshSecurityPdfRow
                Get
                    Return CType(Me.Rows(index),aaCshSecurityPdfRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Makes every row the base table creates, as from NewRow, an aaCshSecurityPdfRow. This
            ''' is what lets Item cast without failing.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaCshSecurityPdfRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaCshSecurityPdfRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaCshSecurityPdfRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Declared Friend, so rows are built only through the table's DataRowBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
