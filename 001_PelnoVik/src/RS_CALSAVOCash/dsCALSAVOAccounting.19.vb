' Typed DataRow classes give named, typed reads and writes over the columns of several tables in
' the dsCALSAVOAccounting data set. The row classes that declare a constructor here cache their
' owning typed table once, then reach every column through that table's column objects, so such a
' row must be created by its own table type. Getters cast the stored Object to the property's
' type, and a DBNull cell fails that cast: sp_GetMstAccGLCodeRow rethrows it as
' StrongTypingException and offers IsXNull/SetXNull pairs, while the other classes let the raw
' InvalidCastException escape. Group rows of aaDORDAVIOFinGrouping3Calsavo and link rows of
' BoAAAGLAssetFinGrpCalsavo are tied by one named relation, navigated downward with
' GetBoAAAGLAssetFinGrpCalsavoRows and upward through a parent property, and a link row also
' reaches a BoAAAGLChartCalsavoRow parent through a second relation.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


Namespace RS_CALSAVOCash
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetMstAccGLCodeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the Acc_MstCrAmortAccreFX cell of this row as text. The getter succeeds
        ''' only when the cell holds something CType can turn into a String. A DBNull cell makes the
        ''' cast fail, and that failure is translated below, so callers should test
        ''' IsAcc_MstCrAmortAccreFXNull first whenever the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrAmortAccreFX() As String
            Get
                Try 
                    ' Indexing the row with the column object returns the current value as Object.
                    ' CType to String throws InvalidCastException when that value is DBNull, and
                    ' that exception is the only one this Try catches.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is rethrown as StrongTypingException, with the original
                    ' exception kept as the inner exception, so the message names the column and
                    ' table. Any other exception from the indexer, such as
                    ' DeletedRowInaccessibleException for a deleted row, passes through unchanged.
                    ' The message is split across two literals only to wrap the line; together
                    ' they read as one sentence ending in DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrAmortAccreFX' in table 'sp_GetMstAccGLCode' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer stores the value under the column's own data type
                ' and raises the table's column-changing and column-changed events. A String
                ' argument cannot express DBNull, so emptying the cell goes through
                ' SetAcc_MstCrAmortAccreFXNull instead.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same pattern for the Acc_MstDrWTHTax cell. A DBNull value surfaces as
        ''' StrongTypingException naming this column, so pair each read with IsAcc_MstDrWTHTaxNull
        ''' when the cell is optional.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstDrWTHTax() As String
            Get
                Try 
                    ' The cast is the point of failure: a filled cell returns its text, while a
                    ' DBNull cell jumps to the Catch below.
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrWTHTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstDrWTHTax' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrWTHTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The credit counterpart of Acc_MstDrWTHTax has its own column and its own null state. A
        ''' row can hold text in one and DBNull in the other, so each side needs its own IsNull
        ''' check before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Acc_MstCrWTHTax() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrWTHTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_MstCrWTHTax' in table 'sp_GetMstAccGLCode' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning here overwrites only the credit cell and leaves the debit cell as it
                ' was.
                Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrWTHTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull checks the current value of qAssetAccType for DBNull without reading it
        ''' into a typed property. It therefore never raises the StrongTypingException that the
        ''' typed getters throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.qAssetAccTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetAccTypeNull()
            ' Stores Convert.DBNull, which is the same object as DBNull.Value, so a following
            ' IsqAssetAccTypeNull returns True. If the column is set to disallow nulls, DataRow
            ' throws NoNullAllowedException instead, and the old value stays.
            Me(Me.tablesp_GetMstAccGLCode.qAssetAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Every Is/Set pair from here down follows one rule per column. The Is function reports
        ''' whether the current value is DBNull, and the Set sub stores DBNull, so calling
        ''' SetAcc_MstDrAmortAccreNull and then IsAcc_MstDrAmortAccreNull on the same row returns
        ''' True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAmortAccreNull()
            ' Clearing the debit cell does not touch Acc_MstCrAmortAccre; each cell is written on
            ' its own.
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only the credit amortisation cell. A True result for the debit cell says nothing
        ''' about this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAmortAccreNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAmortAccreNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The stock-gain debit and credit cells are tested and cleared separately, as with the
        ''' other Dr/Cr pairs. Check the side you are about to read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrStockGainNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrStockGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrStockGainNull()
            ' Storing DBNull is how a value is removed. Writing an empty string through a typed
            ' setter would leave the cell non-null, so IsAcc_MstDrStockGainNull would still return
            ' False.
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrStockGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrStockGainNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrStockGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrStockGainNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrStockGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Acc_MstDrUnFXGain. Like every Is function here, it reads the current
        ''' version of the row, so a pending edit that set DBNull already counts as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrUnFXGainNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrUnFXGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrUnFXGainNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrUnFXGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Credit side of the UnFXGain pair, checked independently of the debit side.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrUnFXGainNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrUnFXGainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrUnFXGainNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrUnFXGainColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the Acc_MstDrAccInt cell. Its Fx counterpart further down is a distinct
        ''' column with its own null state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAccIntNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAccIntNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Acc_MstCrAccInt. A False result only means the cell is not DBNull; the
        ''' cell may still hold an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAccIntNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAccIntNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Diminution debit cell. The same DBNull rules apply as for the other Is functions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrDiminutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrDiminutionNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrDiminutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Diminution credit cell, tested on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrDiminutionNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrDiminutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrDiminutionNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrDiminutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Acc_MstDrAccIntFx, which is a separate column from Acc_MstDrAccInt. A row
        ''' may have a value in one and DBNull in the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAccIntFxNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntFxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAccIntFxNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAccIntFxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Credit side of the AccIntFx pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAccIntFxNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntFxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAccIntFxNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAccIntFxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the debit FX amortisation cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrAmortAccreFXNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrAmortAccreFXNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrAmortAccreFXColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the guard for the Acc_MstCrAmortAccreFX getter at the top of this class. When it
        ''' returns True, that getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrAmortAccreFXNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrAmortAccreFXNull()
            ' After this call, reading Acc_MstCrAmortAccreFX throws until a new String is
            ' assigned.
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrAmortAccreFXColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the guard for the Acc_MstDrWTHTax getter above. Test it before reading when the
        ''' cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstDrWTHTaxNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstDrWTHTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstDrWTHTaxNull()
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstDrWTHTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the guard for the Acc_MstCrWTHTax getter above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAcc_MstCrWTHTaxNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetMstAccGLCode.Acc_MstCrWTHTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAcc_MstCrWTHTaxNull()
            ' After this call, reading Acc_MstCrWTHTax raises StrongTypingException until the
            ' property is set again.
            Me(Me.tablesp_GetMstAccGLCode.Acc_MstCrWTHTaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LorvoVexFeeAccrualTypeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, assigned once in the constructor. Every property
        ''' below indexes through its column objects, so the row never has to recast Me.Table.
        ''' </summary>
        Private tableLorvoVexFeeAccrualTypeCalsavo As LorvoVexFeeAccrualTypeCalsavoDataTable
        
        ''' <summary>
        ''' Only code in this assembly can call this constructor, and it needs a DataRowBuilder,
        ''' which a DataTable supplies when it creates or loads rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table first, so Me.Table is already set
            ' when the cast after the comment runs.
            MyBase.New(rb)
            ' The typed table is cached once so accessors do not recast Me.Table. The cast fails
            ' if the builder belongs to any other table type, so these rows must be created by a
            ' LorvoVexFeeAccrualTypeCalsavoDataTable.
            Me.tableLorvoVexFeeAccrualTypeCalsavo = CType(Me.Table,LorvoVexFeeAccrualTypeCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the sp_GetMstAccGLCodeRow getters, the getters in this class have no Try block
        ''' and no IsNull helpers. A DBNull cell raises InvalidCastException straight from CType, so
        ''' a caller that needs a null check uses DataRow.IsNull with the table's column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFeeType() As String
            Get
                ' CType from Object to String succeeds for a stored String and fails for DBNull.
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.qFeeTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.qFeeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JournalDesc() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.JournalDescColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.JournalDescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The debit GL code and debit asset account type are stored in separate columns from their
        ''' credit counterparts, so setting one side leaves the other side unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitGLCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DebitGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DebitGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAssetAccType() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DebitAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.DebitAssetAccTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Credit GL code column. Like its debit counterpart, it is read with no DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditGLCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.CreditGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.CreditGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAssetAccType() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.CreditAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.CreditAssetAccTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cell is converted to Short through CType, so reading a DBNull cell throws
        ''' InvalidCastException. The setter stores the Short as given, and the column then holds it
        ''' under its own data type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FeeFlag() As Short
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.FeeFlagColumn),Short)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.FeeFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a KeyInDate cell that was never filled fails, because CType cannot turn DBNull
        ''' into a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy is read as text and throws InvalidCastException when the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexFeeAccrualTypeCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaDORDAVIOFinGrouping3CalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Group row that is the parent side of the link to BoAAAGLAssetFinGrpCalsavo rows.
        ''' </summary>
        Private tableaaDORDAVIOFinGrouping3Calsavo As aaDORDAVIOFinGrouping3CalsavoDataTable
        
        ''' <summary>
        ''' Caches the typed table just as the fee accrual row does. The cast ties this row class to
        ''' aaDORDAVIOFinGrouping3CalsavoDataTable, and a builder from any other table type makes it
        ''' throw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaDORDAVIOFinGrouping3Calsavo = CType(Me.Table,aaDORDAVIOFinGrouping3CalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' Text key of the group row, read with the same unguarded cast as the other properties of
        ''' this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp3ID() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.qRptGrp3IDColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.qRptGrp3IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrp3Desc() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.RptGrp3DescColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.RptGrp3DescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cell is converted to Date with no DBNull handling, so an empty KeyInDate throws on
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaDORDAVIOFinGrouping3Calsavo.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lists the asset links that point at this group through the
        ''' FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo relation. It never returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetBoAAAGLAssetFinGrpCalsavoRows() As BoAAAGLAssetFinGrpCalsavoRow()
            ' The relation is looked up by name on each call. DataRelationCollection returns
            ' Nothing for an unknown name, so when the relation is absent this method returns an
            ' empty array instead of raising an error.
            If (Me.Table.ChildRelations("FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo") Is Nothing) Then
                ' An upper bound of -1 creates an array with Length 0, so a For Each over the
                ' result runs zero times and callers need no separate Nothing check.
                Return New BoAAAGLAssetFinGrpCalsavoRow(-1) {}
            Else
                ' GetChildRows returns the rows of the child table whose key matches this row, for
                ' example an array of Length 3 when three link rows point at this group. The CType
                ' to the typed array succeeds only if the returned array's own element type is
                ' BoAAAGLAssetFinGrpCalsavoRow; being filled with such rows is not enough.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo")),BoAAAGLAssetFinGrpCalsavoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAGLAssetFinGrpCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owning table for the link row, set once in the constructor and used by every
        ''' column property below.
        ''' </summary>
        Private tableBoAAAGLAssetFinGrpCalsavo As BoAAAGLAssetFinGrpCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' As in the other row classes, the cast fails if the row was built for a different
            ' table type.
            Me.tableBoAAAGLAssetFinGrpCalsavo = CType(Me.Table,BoAAAGLAssetFinGrpCalsavoDataTable)
        End Sub
        
        ''' <summary>
        ''' Text column of the link row, read without a DBNull guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGLCode() As String
            Get
                Return CType(Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qGLCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qGLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Return CType(Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored on the link row as ordinary text. The group parent itself is reached through the
        ''' relation property below, not by looking up this value by hand.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp3ID() As String
            Get
                Return CType(Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qRptGrp3IDColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLAssetFinGrpCalsavo.qRptGrp3IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' The same unguarded Date cast as in the group row, so an empty cell throws
                ' InvalidCastException.
                Return CType(Me(Me.tableBoAAAGLAssetFinGrpCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAGLAssetFinGrpCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableBoAAAGLAssetFinGrpCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAGLAssetFinGrpCalsavo.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the group row that this link row belongs to under the
        ''' FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo relation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property aaDORDAVIOFinGrouping3CalsavoRow() As aaDORDAVIOFinGrouping3CalsavoRow
            Get
                ' GetParentRow returns Nothing when no group row matches this row's key columns,
                ' and CType passes Nothing through unchanged. Callers must therefore check the
                ' result before using it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo")),aaDORDAVIOFinGrouping3CalsavoRow)
            End Get
            Set
                ' SetParentRow copies the new parent's key values into this row's matching
                ' columns. Passing Nothing sets those columns to DBNull, which removes the link
                ' without deleting the row.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo"))
            End Set
        End Property
        
        ''' <summary>
        ''' The second parent of the link row, reached through the relation to BoAAAGLChartCalsavo
        ''' rows. It has the same lookup behaviour and the same Nothing result as the group parent
        ''' above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BoAAAGLChartCalsavoRow() As BoAAAGLChartCalsavoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo")),BoAAAGLChartCalsavoRow)
            End Get
            Set
                ' The relation is found by its exact name string, in both the getter and this
                ' setter. Renaming the relation in the data set therefore means changing both
                ' places.
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class aaDORDAVIOSettlementCodeCalsavoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Declared with the owning table's typed class, so code that uses it reaches the column
        ''' objects without casting Me.Table.
        ''' </summary>
        Private tableaaDORDAVIOSettlementCodeCalsavo As aaDORDAVIOSettlementCodeCalsavoDataTable
        
    End Class
    
End Class
End Namespace
