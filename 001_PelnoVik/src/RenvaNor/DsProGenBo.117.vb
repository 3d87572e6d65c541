' Gives typed, per-column access to rows of three stored-procedure result tables held in the
' DsProGenBo dataset, so callers work with Decimal, String and Date values instead of raw Object
' cells. Each row keeps a typed reference to its owning table, and every property uses that
' table's column objects to read or write the cell through the DataRow indexer. Getters cast the
' stored object and turn a failed cast, such as a cell holding DBNull, into a
' StrongTypingException that names the column and table. Where a column has IsXNull and SetXNull
' companions, callers should test with IsXNull before reading and use SetXNull to store DBNull.
Option Strict Off
Option Explicit On

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetCurrentEquityHoldingByFIFORow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads FreezeUnit as a Decimal. The indexer returns Object, and CType goes through
            ''' the Visual Basic runtime conversion, so a boxed Decimal is unboxed and other
            ''' convertible numeric values are converted, while DBNull cannot be cast and ends in
            ''' the Catch below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FreezeUnit() As Decimal
                Get
                    ' The Try guards only the cast. A cell holding 12.5 returns 12.5 unchanged,
                    ' while a cell holding DBNull raises InvalidCastException, which is rethrown
                    ' in typed form.
                    Try 
                        Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The original InvalidCastException is passed as the inner exception, so
                        ' code that catches StrongTypingException can still reach the underlying
                        ' conversion failure.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FreezeUnit' in table 'pGetCurrentEquityHoldingByFIFO' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write goes through the DataRow indexer, so the column's declared type
                    ' and constraints are applied and the table's column-change events fire before
                    ' the value is stored.
                    Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Follows the same read pattern as FreezeUnit against CurrentUFVColumn. Because the
            ''' column object comes from the typed table, renaming or dropping that column on the
            ''' table breaks this property at compile time rather than at run time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CurrentUFV() As Decimal
                Get
                    ' A stored zero returns 0D; only a missing value (DBNull) or a value that
                    ' cannot be converted leads to the exception.
                    Try 
                        Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentUFV' in table 'pGetCurrentEquityHoldingByFIFO' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning here clears any DBNull previously set by SetCurrentUFVNull, so
                    ' IsCurrentUFVNull returns False afterwards.
                    Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True only when the FreezeUnit cell holds DBNull. A stored 0D is a real value
            ''' and gives False. This is the check to make before reading FreezeUnit, whose getter
            ''' throws on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFreezeUnitNull() As Boolean
                Return Me.IsNull(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFreezeUnitNull()
                ' Convert.DBNull is DBNull.Value. After this call IsFreezeUnitNull returns True
                ' and the FreezeUnit getter throws StrongTypingException until a new Decimal is
                ' assigned.
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests CurrentUFV for DBNull the same way IsFreezeUnitNull does. Pair it with the
            ''' CurrentUFV getter whenever the result set may leave that column empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCurrentUFVNull() As Boolean
                Return Me.IsNull(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCurrentUFVNull()
                ' Marks CurrentUFV as missing rather than zero, so later readers can tell "no
                ' value" apart from 0D by calling IsCurrentUFVNull.
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_AccountMovementRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed handle to the owning table, set once in the constructor so each property can
            ''' reach its column object without recasting Me.Table on every access.
            ''' </summary>
            Private tablesp_AccountMovement As sp_AccountMovementDataTable
            
            ''' <summary>
            ''' Declared Friend, so rows are produced by the table's row-creation path from a
            ''' DataRowBuilder and not by outside callers using New.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first because it attaches the row to its table,
                ' and Me.Table is only meaningful after that.
                MyBase.New(rb)
                ' The cast assumes the row belongs to an sp_AccountMovementDataTable; a row built
                ' for any other table type raises InvalidCastException here. Every property below
                ' dereferences this field.
                Me.tablesp_AccountMovement = CType(Me.Table,sp_AccountMovementDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads GLCode as a String. A DBNull cell does not come back as Nothing or as an empty
            ''' string: the runtime conversion from DBNull to String fails and is reported as
            ''' StrongTypingException, so test IsGLCodeNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.GLCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'sp_AccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.GLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StartBal is read as stored. None of the balance properties in this row computes from
            ''' another, so changing one does not update the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StartBal() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.StartBalColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StartBal' in table 'sp_AccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.StartBalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Decimal read pattern as StartBal, against TotDebitColumn. The sign and meaning
            ''' of the total are whatever the result set supplied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotDebit() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.TotDebitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotDebit' in table 'sp_AccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.TotDebitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads TotCredit independently of TotDebit. For example, a row holding TotDebit 100
            ''' and TotCredit 40 returns those two numbers; TotMov and EndBal are separate cells,
            ''' not 60 or StartBal plus 60 worked out here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotCredit() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.TotCreditColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotCredit' in table 'sp_AccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.TotCreditColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' EndBal is a stored column and is not derived from StartBal, TotDebit or TotCredit in
            ''' this class, so the caller is responsible for keeping them consistent when it writes
            ''' them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EndBal() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.EndBalColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'EndBal' in table 'sp_AccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.EndBalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TotMov is likewise a plain stored Decimal. A DBNull cell throws
            ''' StrongTypingException on read, so use IsTotMovNull before reading when the column
            ''' may be empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TotMov() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.TotMovColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TotMov' in table 'sp_AccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.TotMovColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ShortGL is a separate String column from GLCode. Nothing in this class ties the two
            ''' together, so setting one leaves the other unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ShortGL() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.ShortGLColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ShortGL' in table 'sp_AccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.ShortGLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads qAssetAccType as a String, with the same DBNull behaviour as GLCode: the
            ''' getter throws and IsqAssetAccTypeNull is the non-throwing test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'sp_AccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column read without trimming or formatting, so the caller gets exactly what the
            ''' cell holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLDescription() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.GLDescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GLDescription' in table 'sp_AccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.GLDescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Although the name ends in ID, the column is exposed as a String. Numeric comparisons
            ''' or sorting by it need explicit conversion by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptGrp1ID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qRptGrp1ID' in table 'sp_AccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The exception message below is split with &amp; only to keep the literal short; the
            ''' resulting text matches the pattern used by the other properties.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AssetCodeDescription() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AssetCodeDescription' in table 'sp_AccountMovement' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when GLCode holds DBNull. A stored empty string is a value, not DBNull,
            ''' so it gives False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGLCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.GLCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGLCodeNull()
                ' Stores DBNull in GLCode. Until a new string is assigned, the GLCode getter
                ' throws StrongTypingException.
                Me(Me.tablesp_AccountMovement.GLCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets callers tell a missing opening balance apart from a stored 0D before they read
            ''' StartBal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStartBalNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.StartBalColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStartBalNull()
                ' Clears StartBal to DBNull instead of zero, so IsStartBalNull reports it as
                ' missing.
                Me(Me.tablesp_AccountMovement.StartBalColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Each of the four totals and balances has its own null test. A row can have TotDebit
            ''' present and TotCredit missing, so check each one separately.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotDebitNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.TotDebitColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotDebitNull()
                ' After this call, TotDebit reads throw until a Decimal is assigned through the
                ' TotDebit setter.
                Me(Me.tablesp_AccountMovement.TotDebitColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotCreditNull() As Boolean
                ' Use this before reading TotCredit when the result set may omit credits for an
                ' account.
                Return Me.IsNull(Me.tablesp_AccountMovement.TotCreditColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotCreditNull()
                ' Writes DBNull through the indexer, which also raises the table's column-change
                ' events just like a normal value assignment.
                Me(Me.tablesp_AccountMovement.TotCreditColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEndBalNull() As Boolean
                ' True only for DBNull. An EndBal of 0D is treated as a real balance.
                Return Me.IsNull(Me.tablesp_AccountMovement.EndBalColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEndBalNull()
                ' Marks EndBal as missing. The other balance columns keep their current values.
                Me(Me.tablesp_AccountMovement.EndBalColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotMovNull() As Boolean
                ' Non-throwing check for TotMov, to be called before the TotMov getter.
                Return Me.IsNull(Me.tablesp_AccountMovement.TotMovColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotMovNull()
                ' Clears TotMov to DBNull, so reading it afterwards throws until it is set again.
                Me(Me.tablesp_AccountMovement.TotMovColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsShortGLNull() As Boolean
                ' ShortGL can be DBNull independently of GLCode, so check each text column on its
                ' own.
                Return Me.IsNull(Me.tablesp_AccountMovement.ShortGLColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetShortGLNull()
                ' After this call, reading ShortGL throws StrongTypingException instead of
                ' returning Nothing.
                Me(Me.tablesp_AccountMovement.ShortGLColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetAccTypeNull() As Boolean
                ' Tests qAssetAccType for DBNull. Callers that group or filter by this value
                ' should exclude rows where it returns True.
                Return Me.IsNull(Me.tablesp_AccountMovement.qAssetAccTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetAccTypeNull()
                ' Sets qAssetAccType to DBNull, which is distinct from assigning an empty string.
                Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGLDescriptionNull() As Boolean
                ' Returns True when no description is stored. Display code can use it to choose a
                ' placeholder before it reads GLDescription.
                Return Me.IsNull(Me.tablesp_AccountMovement.GLDescriptionColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGLDescriptionNull()
                ' Clears GLDescription to DBNull. The GLDescription getter throws until a new
                ' string is written.
                Me(Me.tablesp_AccountMovement.GLDescriptionColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqRptGrp1IDNull() As Boolean
                ' Null test for qRptGrp1ID. Rows for which it returns True have no grouping value
                ' to read.
                Return Me.IsNull(Me.tablesp_AccountMovement.qRptGrp1IDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqRptGrp1IDNull()
                ' Writes DBNull to qRptGrp1ID. The group column then reads as missing, not as an
                ' empty key.
                Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAssetCodeDescriptionNull() As Boolean
                ' Tests AssetCodeDescription for DBNull before the getter, which throws on DBNull.
                Return Me.IsNull(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAssetCodeDescriptionNull()
                ' After this call, IsAssetCodeDescriptionNull returns True and reading the
                ' property throws until a new value is set.
                Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_AccountViewListingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Like the sp_AccountMovementRow constructor, this one is Friend and is reached
            ''' through the table's row builder. It caches the owning table cast to
            ''' sp_AccountViewListingDataTable for every property below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' If the row's table is not an sp_AccountViewListingDataTable, this cast raises
                ' InvalidCastException during construction instead of at the first property
                ' access.
                Me.tablesp_AccountViewListing = CType(Me.Table,sp_AccountViewListingDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads qFundCode as a String. A DBNull cell makes the runtime conversion fail, and
            ''' the failure is reported as StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AgentCode is returned exactly as stored. Rows from the listing may carry DBNull
            ''' here, and reading such a row throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.AgentCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AgentCode' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.AgentCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode follows the same String pattern. Together with qFundCode it comes from
            ''' separate columns, and the row does not combine them into a key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Units is read as a Decimal through the runtime conversion, so a DBNull cell throws
            ''' instead of reading as 0D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Units() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.UnitsColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Units' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.UnitsColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Cost is a stored Decimal. It is not derived from Units or Value in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Cost() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.CostColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.CostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Value is a separate stored column. For example, a row with Units 10 and Cost 250
            ''' returns whatever Value the result set supplied, not a figure computed from those
            ''' two.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Value() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.ValueColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Value' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inside this setter, value refers to the setter's implicit parameter rather
                    ' than to the Value property itself, so the assignment stores the incoming
                    ' amount instead of calling the property again.
                    Me(Me.tablesp_AccountViewListing.ValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads CloseDate as a Date. A DBNull cell is not mapped to a default date; the cast
            ''' fails and the caller receives StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.CloseDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CloseDate' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The assigned Date is stored through the indexer and replaces any DBNull
                    ' previously held in CloseDate.
                    Me(Me.tablesp_AccountViewListing.CloseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundName is plain text read from its own column. It is not looked up from qFundCode
            ''' in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.FundNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Principal is exposed as a String, so any numeric or coded content is left to the
            ''' caller to interpret.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Principal() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.PrincipalColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Principal' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.PrincipalColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PrincipalType is a separate String column from Principal, read with the same
            ''' DBNull-to-StrongTypingException behaviour.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PrincipalType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipalType' in table 'sp_AccountViewListing' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Firstname is read as stored, without trimming, and a DBNull cell throws on read like
            ''' the other String columns of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Firstname() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.FirstnameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Firstname' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.FirstnameColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
