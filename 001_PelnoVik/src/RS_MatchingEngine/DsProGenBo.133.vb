' Strongly typed row classes over the result tables of a DataSet, giving each column a property of
' its .NET type in place of the untyped object indexer. Each row class holds a reference to its
' owning typed table. Every accessor goes through that table's column objects and the base DataRow
' indexer, so values live only in the DataRow's own storage. Reading a column that holds DBNull
' fails the cast and is rethrown as StrongTypingException, so callers are expected to call the
' matching IsXNull function first. Decimal and Date setters cannot carry a null, so DBNull is
' written only through the SetXNull subs.
Imports System.Xml.Serialization

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetCurrentEquityHoldingByFIFORow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Decimal view of the FreezeUnit column of this row, reached through the
            ''' tablepGetCurrentEquityHoldingByFIFO reference. DebuggerNonUserCode makes the
            ''' debugger step over this accessor by default, so breakpoints belong in the calling
            ''' code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FreezeUnit() As Decimal
                Get
                    ' The Try exists only to translate the cast failure. CType from DBNull to
                    ' Decimal raises InvalidCastException, and the Catch turns it into a
                    ' StrongTypingException that names the column and table and keeps the original
                    ' as its inner exception.
                    Try 
                        ' The indexer returns the stored value boxed as Object, and CType unboxes
                        ' it. For a stored 12.5 this returns 12.5; for DBNull the cast throws and
                        ' control passes to the Catch.
                        Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' One message split across two source lines; the concatenation yields the
                        ' full text ending in DBNull.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FreezeUnit' in table 'pGetCurrentEquityHoldingByFIFO' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    ' Writes through the DataRow indexer, so the usual column-change events and
                    ' change tracking apply. Outside an edit, an Unchanged attached row becomes
                    ' Modified.
                    Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as FreezeUnit, applied to the CurrentUFV column: a Decimal read that
            ''' fails loudly on DBNull and a write that stores the given Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CurrentUFV() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentUFV' in table 'pGetCurrentEquityHoldingByFIFO' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guard to call before reading FreezeUnit, because True means the getter would throw.
            ''' Example: after SetFreezeUnitNull this returns True and FreezeUnit throws; after
            ''' FreezeUnit = 3 it returns False and the getter returns 3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFreezeUnitNull() As Boolean
                Return Me.IsNull(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn)
            End Function
            
            ''' <summary>
            ''' The only way to store DBNull in FreezeUnit, since the Decimal setter cannot pass a
            ''' null. Convert.DBNull is the same object as DBNull.Value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFreezeUnitNull()
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check this before reading CurrentUFV; it pairs with SetCurrentUFVNull in the same
            ''' way as the FreezeUnit pair above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCurrentUFVNull() As Boolean
                Return Me.IsNull(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn)
            End Function
            
            ''' <summary>
            ''' Clears CurrentUFV to DBNull. Afterwards IsCurrentUFVNull returns True until a
            ''' Decimal is assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCurrentUFVNull()
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_AccountMovementRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The owning table, cast once in the constructor. Each accessor can then reach its
            ''' DataColumn objects directly, with no lookup of a column by name on every call.
            ''' </summary>
            Private tablesp_AccountMovement As sp_AccountMovementDataTable
            
            ''' <summary>
            ''' Friend, so outside code does not create these rows directly. The table supplies the
            ''' DataRowBuilder when it makes a new row, and the builder ties this row to that table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Base construction must run first, because Me.Table is only available once the
                ' DataRowBuilder has attached the row.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder came from any table other
                ' than sp_AccountMovementDataTable. As a result, a constructed row of this class
                ' always refers to its typed table.
                Me.tablesp_AccountMovement = CType(Me.Table,sp_AccountMovementDataTable)
            End Sub
            
            ''' <summary>
            ''' String view of GLCode. DBNull is not turned into Nothing or an empty string here:
            ''' CType of DBNull to String throws, and the getter rethrows it as
            ''' StrongTypingException. Check IsGLCodeNull first when the column can be empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property GLCode() As String
                Get
                    Try 
                        ' Same cast-then-rethrow pattern as the Decimal accessors, applied to a
                        ' String column.
                        Return CType(Me(Me.tablesp_AccountMovement.GLCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'sp_AccountMovement' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the given string. To store DBNull, call SetGLCodeNull instead of this
                    ' setter.
                    Me(Me.tablesp_AccountMovement.GLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal StartBal column. A typical caller guards the read, for instance If Not
            ''' row.IsStartBalNull() Then bal = row.StartBal. That way a row whose StartBal is
            ''' DBNull yields no value instead of an exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StartBal() As Decimal
                Get
                    Try 
                        ' Unboxes the stored Decimal. With 1000 stored this returns 1000; with
                        ' DBNull it throws into the Catch below.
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
            ''' TotDebit and TotCredit are independent columns, each with its own null state. A row
            ''' can hold TotCredit = 250 while TotDebit is DBNull; reading TotCredit then returns
            ''' 250 and reading TotDebit throws StrongTypingException.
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
            ''' Same read and write pattern as TotDebit, over the TotCredit column of the same row.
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
            ''' Decimal EndBal column. Nothing is computed here: the getter returns exactly what the
            ''' table holds. Nothing in this class links it to StartBal, TotDebit, TotCredit or
            ''' TotMov, so setting one of those does not update it.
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
            ''' Decimal TotMov column, read and written as stored. A DBNull here surfaces only when
            ''' the property is read, not when the row is loaded.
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
            ''' String ShortGL column, stored separately from GLCode; assigning one does not change
            ''' the other.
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
            ''' String accessor for the qAssetAccType column, named as the column is. It follows the
            ''' same DBNull rule as the other string properties.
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
            ''' Text column read as String. DBNull throws on read instead of yielding Nothing.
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
            ''' String accessor for qRptGrp1ID. The column is typed String here, so no numeric
            ''' conversion happens on read or write.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AssetCodeDescription() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' One message split over two source lines; the concatenation yields the
                        ' complete column and table names.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AssetCodeDescription' in table 'sp_AccountMovement' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The null tests below come one per column, each paired with a Set...Null sub. They
            ''' read a column without casting it, so they never throw for DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGLCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.GLCodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in GLCode. IsGLCodeNull then returns True, and the GLCode getter
            ''' throws until a string is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGLCodeNull()
                Me(Me.tablesp_AccountMovement.GLCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when StartBal holds DBNull, which is exactly the case in which the
            ''' StartBal getter would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStartBalNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.StartBalColumn)
            End Function
            
            ''' <summary>
            ''' Clears only StartBal. The other balance columns of the row keep their values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStartBalNull()
                Me(Me.tablesp_AccountMovement.StartBalColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotDebitNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.TotDebitColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotDebitNull()
                Me(Me.tablesp_AccountMovement.TotDebitColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test TotCredit and TotDebit separately, since one being non-null says nothing about
            ''' the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotCreditNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.TotCreditColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotCreditNull()
                Me(Me.tablesp_AccountMovement.TotCreditColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for EndBal. A caller summing EndBal over many rows should skip or default the
            ''' rows where this returns True; otherwise one DBNull row stops the loop with an
            ''' exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsEndBalNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.EndBalColumn)
            End Function
            
            ''' <summary>
            ''' Clearing EndBal changes only this column; StartBal, TotDebit, TotCredit and TotMov
            ''' keep their values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetEndBalNull()
                Me(Me.tablesp_AccountMovement.EndBalColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only for DBNull; a stored TotMov of 0 is a value and returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotMovNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.TotMovColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotMovNull()
                Me(Me.tablesp_AccountMovement.TotMovColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsShortGLNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.ShortGLColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetShortGLNull()
                Me(Me.tablesp_AccountMovement.ShortGLColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests qAssetAccType for DBNull only. An empty string stored in the column is not
            ''' null, so this returns False and the getter returns the empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetAccTypeNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.qAssetAccTypeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetAccTypeNull()
                Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsGLDescriptionNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.GLDescriptionColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetGLDescriptionNull()
                Me(Me.tablesp_AccountMovement.GLDescriptionColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A False result means the qRptGrp1ID getter will return a string, possibly empty,
            ''' without throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqRptGrp1IDNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.qRptGrp1IDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqRptGrp1IDNull()
                Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAssetCodeDescriptionNull() As Boolean
                Return Me.IsNull(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn)
            End Function
            
            ''' <summary>
            ''' The last null setter of this row class. Like the others, it writes Convert.DBNull
            ''' through the cached table's column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAssetCodeDescriptionNull()
                Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_AccountViewListingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached owning table for sp_AccountViewListing rows. It is set once in the
            ''' constructor and used by every accessor below.
            ''' </summary>
            Private tablesp_AccountViewListing As sp_AccountViewListingDataTable
            
            ''' <summary>
            ''' The owning table creates these rows and passes in the DataRowBuilder from its
            ''' row-creation path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Same cast as in sp_AccountMovementRow: a row built for any other table type
                ' fails here with InvalidCastException.
                Me.tablesp_AccountViewListing = CType(Me.Table,sp_AccountViewListingDataTable)
            End Sub
            
            ''' <summary>
            ''' String qFundCode column. DBNull raises StrongTypingException on read.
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
            ''' String AgentCode column, read and written as stored, with no trimming or case
            ''' change.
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
            ''' String qStockCode column; it follows the same DBNull rule as qFundCode.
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
            ''' Decimal Units column. Units, Cost and Value are stored separately, and none is
            ''' derived from the others here. For Units = 100 and Cost = 250, the Value property
            ''' returns whatever the table holds, not a product of the two.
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
            ''' Decimal Cost column, unboxed on read. DBNull throws instead of reading as 0.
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
            ''' Decimal Value column. The property name matches the implicit parameter name of its
            ''' own setter, which matters in the Set block below.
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
                    ' Here value is the setter's implicit parameter, not this Value property.
                    ' Visual Basic ignores case and the parameter is the nearer name, so the
                    ' incoming Decimal is what gets stored.
                    Me(Me.tablesp_AccountViewListing.ValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date column. A DBNull close date cannot be read as Date at all: the cast throws and
            ''' the getter rethrows it as StrongTypingException. There is no sentinel such as
            ''' Date.MinValue for a missing date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseDate() As Date
                Get
                    Try 
                        ' Unboxes the stored date. The time part is returned as held, with no
                        ' truncation to a whole day.
                        Return CType(Me(Me.tablesp_AccountViewListing.CloseDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CloseDate' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.CloseDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String FundName column; reading a DBNull name throws instead of returning an empty
            ''' string.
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
            ''' String Principal column. PrincipalType is a separate String column, and nothing here
            ''' checks that the two agree.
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
            ''' String PrincipalType column, read and written independently of Principal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PrincipalType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipalType' in table 'sp_AccountViewListing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_AccountViewListing.PrincipalTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String Firstname column, the last accessor of this row class. Like the others, it
            ''' throws StrongTypingException when the stored value is DBNull.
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
                    ' Stores the given string in Firstname through the cached table's column
                    ' object.
                    Me(Me.tablesp_AccountViewListing.FirstnameColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
