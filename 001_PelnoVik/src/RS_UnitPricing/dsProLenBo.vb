Namespace RS_UnitPricing
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class dsProLenBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class SBLBillingAmountTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of SBLBillingAmountTrnRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "SBLBillingAmountTrn"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As SBLBillingAmountTrnRow
                Get
                    Return CType(Me.Rows(index),SBLBillingAmountTrnRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New SBLBillingAmountTrnRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(SBLBillingAmountTrnRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class SBLBillingAmountTrnRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pSBLBillingDrillDownDataTable
            Inherits Global.System.Data.TypedTableBase(Of pSBLBillingDrillDownRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "pSBLBillingDrillDown"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pSBLBillingDrillDownRow
                Get
                    Return CType(Me.Rows(index),pSBLBillingDrillDownRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pSBLBillingDrillDownRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pSBLBillingDrillDownRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pSBLBillingDrillDownRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_SBLHoldingViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_SBLHoldingViewRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_SBLHoldingView"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_SBLHoldingViewRow
                Get
                    Return CType(Me.Rows(index),sp_SBLHoldingViewRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_SBLHoldingViewRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_SBLHoldingViewRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_SBLHoldingViewRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class v_LorvoVexPositionTrnXtraDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexPositionTrnXtraRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "v_LorvoVexPositionTrnXtra"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As v_LorvoVexPositionTrnXtraRow
                Get
                    Return CType(Me.Rows(index),v_LorvoVexPositionTrnXtraRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New v_LorvoVexPositionTrnXtraRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_LorvoVexPositionTrnXtraRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class v_LorvoVexPositionTrnXtraRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
