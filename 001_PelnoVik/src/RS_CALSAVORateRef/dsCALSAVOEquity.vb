Namespace RS_CALSAVORateRef
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class dsCALSAVOEquity
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class FoEqtBrokerPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoEqtBrokerPdfRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "FoEqtBrokerPdf"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As FoEqtBrokerPdfRow
                Get
                    Return CType(Me.Rows(index),FoEqtBrokerPdfRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoEqtBrokerPdfRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoEqtBrokerPdfRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoEqtBrokerPdfRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class _FoEqtFavBrokerPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of _FoEqtFavBrokerPdfRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "_FoEqtFavBrokerPdf"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As _FoEqtFavBrokerPdfRow
                Get
                    Return CType(Me.Rows(index),_FoEqtFavBrokerPdfRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _FoEqtFavBrokerPdfRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_FoEqtFavBrokerPdfRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class _FoEqtFavBrokerPdfRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaAAACDSBrokerCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaAAACDSBrokerCalsavoRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "aaAAACDSBrokerCalsavo"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaAAACDSBrokerCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaAAACDSBrokerCalsavoRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaAAACDSBrokerCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaAAACDSBrokerCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaAAACDSBrokerCalsavoRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaAAACDSCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaAAACDSCalsavoRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "aaAAACDSCalsavo"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaAAACDSCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaAAACDSCalsavoRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaAAACDSCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaAAACDSCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaAAACDSCalsavoRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOImpureRatioPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOImpureRatioPdfRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOImpureRatioPdf"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOImpureRatioPdfRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOImpureRatioPdfRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOImpureRatioPdfRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOImpureRatioPdfRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOImpureRatioPdfRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOSecurityMarginCatCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSecurityMarginCatCalsavoRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOSecurityMarginCatCalsavo"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSecurityMarginCatCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOSecurityMarginCatCalsavoRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOSecurityMarginCatCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOSecurityMarginCatCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOSecurityMarginCatCalsavoRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaEqtCPExchangeFeeRatePdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaEqtCPExchangeFeeRatePdfRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "aaEqtCPExchangeFeeRatePdf"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaEqtCPExchangeFeeRatePdfRow
                Get
                    Return CType(Me.Rows(index),aaEqtCPExchangeFeeRatePdfRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaEqtCPExchangeFeeRatePdfRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaEqtCPExchangeFeeRatePdfRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaEqtCPExchangeFeeRatePdfRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaEqtSecurityPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaEqtSecurityPdfRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "aaEqtSecurityPdf"
                Me.InitClass
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaEqtSecurityPdfRow
                Get
                    Return CType(Me.Rows(index),aaEqtSecurityPdfRow)
                End Get
            End Property
            
            Private Sub InitClass()
                Me.Columns.Add("Exchange", GetType(String))
                Me.Columns.Add("LotRoundingOverwrite", GetType(Decimal))
            End Sub
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaEqtSecurityPdfRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaEqtSecurityPdfRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaEqtSecurityPdfRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
            
            Public Property Exchange() As String
                Get
                    Return CType(Me("Exchange"),String)
                End Get
                Set
                    Me("Exchange") = value
                End Set
            End Property
            
            Public Property LotRoundingOverwrite() As Decimal
                Get
                    Return CType(Me("LotRoundingOverwrite"),Decimal)
                End Get
                Set
                    Me("LotRoundingOverwrite") = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaEqtTypePdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaEqtTypePdfRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "aaEqtTypePdf"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaEqtTypePdfRow
                Get
                    Return CType(Me.Rows(index),aaEqtTypePdfRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaEqtTypePdfRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaEqtTypePdfRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaEqtTypePdfRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class v_aaEqtSecPdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_aaEqtSecPdfRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "v_aaEqtSecPdf"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_aaEqtSecPdfRow
                Get
                    Return CType(Me.Rows(index),v_aaEqtSecPdfRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New v_aaEqtSecPdfRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_aaEqtSecPdfRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class v_aaEqtSecPdfRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
