Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TELVORALocalDivReceivedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDivNoNull()
            Me(Me.tableTELVORALocalDivReceived.DivNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDivTypeNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.DivTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDivTypeNull()
            Me(Me.tableTELVORALocalDivReceived.DivTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParValueNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.ParValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParValueNull()
            Me(Me.tableTELVORALocalDivReceived.ParValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDivRateNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.DivRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDivRateNull()
            Me(Me.tableTELVORALocalDivReceived.DivRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.TaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxRateNull()
            Me(Me.tableTELVORALocalDivReceived.TaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTaxExemptNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.TaxExemptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTaxExemptNull()
            Me(Me.tableTELVORALocalDivReceived.TaxExemptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCentNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.CentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCentNull()
            Me(Me.tableTELVORALocalDivReceived.CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOSQtyNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.OSQtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOSQtyNull()
            Me(Me.tableTELVORALocalDivReceived.OSQtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOSAmtNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.OSAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOSAmtNull()
            Me(Me.tableTELVORALocalDivReceived.OSAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TELVORALocalDivClaimRow
        Inherits Global.System.Data.DataRow
        
        Private tableTELVORALocalDivClaim As TELVORALocalDivClaimDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTELVORALocalDivClaim = CType(Me.Table,TELVORALocalDivClaimDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Receipt() As String
            Get
                Return CType(Me(Me.tableTELVORALocalDivClaim.ReceiptColumn),String)
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.ReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Client() As String
            Get
                Return CType(Me(Me.tableTELVORALocalDivClaim.ClientColumn),String)
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.BranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Branch' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.BranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubDivNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.SubDivNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubDivNo' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.SubDivNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CDSAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.CDSAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CDSAcct' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.CDSAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Qty() As Decimal
            Get
                Return CType(Me(Me.tableTELVORALocalDivClaim.QtyColumn),Decimal)
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossAmt() As Decimal
            Get
                Return CType(Me(Me.tableTELVORALocalDivClaim.GrossAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.GrossAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OSStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.OSStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSStatus' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.OSStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomsChrg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.NomsChrgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomsChrg' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.NomsChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankChrg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.BankChrgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankChrg' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.BankChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HandChrg() As Decimal
            Get
                Return CType(Me(Me.tableTELVORALocalDivClaim.HandChrgColumn),Decimal)
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.HandChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VoucherNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.VoucherNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoucherNo' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.VoucherNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LettRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.LettRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettRefNo' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.LettRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CBankCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.CBankCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBankCode' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.CBankCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CBankBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.CBankBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBankBranch' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.CBankBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CChqNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.CChqNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CChqNo' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.CChqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CChqDate() As Date
            Get
                Return CType(Me(Me.tableTELVORALocalDivClaim.CChqDateColumn),Date)
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.CChqDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CTerritory() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.CTerritoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CTerritory' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.CTerritoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CUnClaimChq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.CUnClaimChqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUnClaimChq' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.CUnClaimChqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankStatDt() As Date
            Get
                Return CType(Me(Me.tableTELVORALocalDivClaim.BankStatDtColumn),Date)
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.BankStatDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NBankCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.NBankCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NBankCode' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.NBankCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NBankBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.NBankBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NBankBranch' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.NBankBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NChqNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.NChqNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NChqNo' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.NChqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NChqDate() As Date
            Get
                Return CType(Me(Me.tableTELVORALocalDivClaim.NChqDateColumn),Date)
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.NChqDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NTerritory() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.NTerritoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NTerritory' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.NTerritoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAmount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.NAmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAmount' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.NAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remark() As String
            Get
                Return CType(Me(Me.tableTELVORALocalDivClaim.RemarkColumn),String)
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.RemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxPrinted() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.TaxPrintedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPrinted' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.TaxPrintedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaytPrinted() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.PaytPrintedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaytPrinted' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.PaytPrintedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LettPrinted() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivClaim.LettPrintedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LettPrinted' in table 'TELVORALocalDivClaim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.LettPrintedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivVoucher() As String
            Get
                Return CType(Me(Me.tableTELVORALocalDivClaim.DivVoucherColumn),String)
            End Get
            Set
                Me(Me.tableTELVORALocalDivClaim.DivVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBranchNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.BranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBranchNull()
            Me(Me.tableTELVORALocalDivClaim.BranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSubDivNoNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivClaim.SubDivNoColumn)
        End Function
        
    End Class
    
End Class
End Namespace
