Option Strict Off
Option Explicit On

Namespace RS_MelbeVel
Partial Public Class DsProEqtBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TELVORALocalDivReceivedRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Receipt() As String
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.ReceiptColumn),String)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.ReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.BranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Branch' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.BranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDate() As Date
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.TrnDateColumn),Date)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.TrnDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomsType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.NomsTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomsType' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.NomsTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Counter() As String
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.CounterColumn),String)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.CounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RBankCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.RBankCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBankCode' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.RBankCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RBankBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.RBankBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RBankBranch' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.RBankBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RChqNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.RChqNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RChqNo' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.RChqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RChqDate() As Date
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.RChqDateColumn),Date)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.RChqDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RChqType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.RChqTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RChqType' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.RChqTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RTerritory() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.RTerritoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTerritory' in table 'TELVORALocalDivReceived' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.RTerritoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankChrg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.BankChrgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankChrg' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.BankChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NomsChrg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.NomsChrgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomsChrg' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.NomsChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OSNomsChrg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.OSNomsChrgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSNomsChrg' in table 'TELVORALocalDivReceived' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.OSNomsChrgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegRefNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.RegRefNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegRefNo' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.RegRefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaytDate() As Date
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.PaytDateColumn),Date)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.PaytDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.DivNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivNo' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.DivNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.DivTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivType' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.DivTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.ParValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParValue' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.ParValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DivRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.DivRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DivRate' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.DivRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.TaxRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxAmt() As Decimal
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.TaxAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.TaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxExempt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.TaxExemptColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxExempt' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.TaxExemptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.CentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cent' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.CentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Qty() As Decimal
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.QtyColumn),Decimal)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OSQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.OSQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSQty' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.OSQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossAmt() As Decimal
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.GrossAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.GrossAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Amount() As Decimal
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.AmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Currency() As String
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.CurrencyColumn),String)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrRate() As Double
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.CurrRateColumn),Double)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.CurrRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetAmt() As Decimal
            Get
                Return CType(Me(Me.tableTELVORALocalDivReceived.NetAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.NetAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OSAmt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTELVORALocalDivReceived.OSAmtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OSAmt' in table 'TELVORALocalDivReceived' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTELVORALocalDivReceived.OSAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBranchNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.BranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBranchNull()
            Me(Me.tableTELVORALocalDivReceived.BranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomsTypeNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.NomsTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomsTypeNull()
            Me(Me.tableTELVORALocalDivReceived.NomsTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRBankCodeNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.RBankCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRBankCodeNull()
            Me(Me.tableTELVORALocalDivReceived.RBankCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRBankBranchNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.RBankBranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRBankBranchNull()
            Me(Me.tableTELVORALocalDivReceived.RBankBranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRChqNoNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.RChqNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRChqNoNull()
            Me(Me.tableTELVORALocalDivReceived.RChqNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRChqTypeNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.RChqTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRChqTypeNull()
            Me(Me.tableTELVORALocalDivReceived.RChqTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRTerritoryNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.RTerritoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRTerritoryNull()
            Me(Me.tableTELVORALocalDivReceived.RTerritoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBankChrgNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.BankChrgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBankChrgNull()
            Me(Me.tableTELVORALocalDivReceived.BankChrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNomsChrgNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.NomsChrgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNomsChrgNull()
            Me(Me.tableTELVORALocalDivReceived.NomsChrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOSNomsChrgNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.OSNomsChrgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOSNomsChrgNull()
            Me(Me.tableTELVORALocalDivReceived.OSNomsChrgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRegRefNoNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.RegRefNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRegRefNoNull()
            Me(Me.tableTELVORALocalDivReceived.RegRefNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDivNoNull() As Boolean
            Return Me.IsNull(Me.tableTELVORALocalDivReceived.DivNoColumn)
        End Function
        
    End Class
    
End Class
End Namespace
