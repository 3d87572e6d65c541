Namespace RS_CALSAVOTran
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class dsProProFo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaProSecurityPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaProSecurityPdfRow)
            
            ''' <summary>
            ''' Besides the base constructor, only the table name is set here; "aaProSecurityPdf" is
            ''' the name used for DataSet lookups by name and for XML element names.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "aaProSecurityPdf"
            End Sub
            
            ''' <summary>
            ''' This default indexer makes table(i) cast Rows(i); an index outside 0 to Count-1
            ''' makes Rows throw IndexOutOfRangeException.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaProSecurityPdfRow
                Get
                    Return CType(Me.Rows(index),aaProSecurityPdfRow)
                End Get
            End Property
            
            ''' <summary>
            ''' NewRow calls this, so each row the table builds is an aaProSecurityPdfRow, which the
            ''' cast in Item relies on.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaProSecurityPdfRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable the row class; keep it in step with the class
            ''' NewRowFromBuilder creates.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaProSecurityPdfRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaProSecurityPdfRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Because the constructor is Friend, code outside this assembly obtains rows through
            ''' the table's NewRow instead of New.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
