Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization



Namespace RS_Setting
    
    Partial Public Class DsProBndBo
        Inherits System.Data.DataSet
        
        Partial Public Class sp_RAMEclGenerateRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' These attributes make the debugger step over the accessor and mark it as typed
            ''' DataSet generator output. The class is Partial, so extra members can sit in another
            ''' file of the same class rather than among these generated accessors.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property originexposure() As String
                Get
                    ' Reading goes through the untyped indexer, which returns Object, and CType
                    ' turns it into String. A stored DBNull cannot be converted to String, so a
                    ' NULL column surfaces here as an InvalidCastException instead of returning
                    ' Nothing. Every getter below follows this same pattern.
                    Try 
                        ' The indexer with a column object reads the row's default version: the
                        ' proposed value while an edit opened by BeginEdit is pending, otherwise
                        ' the current value. A read straight after a write inside such an edit
                        ' therefore already returns the new text.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.originexposureColumn),String)
                    Catch e As System.InvalidCastException
                        ' This catch wraps any InvalidCastException, and the message always says
                        ' DBNull. A caller that must not throw on a NULL column should call IsNull
                        ' on the row with the column object first, then read the property only
                        ' when that returns False.
                        Throw New System.Data.StrongTypingException("The value for column 'originexposure' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. Outside BeginEdit it also moves an Unchanged row to
                    ' Modified. Writing to a deleted row throws. Nothing here checks the text, so
                    ' any string is stored as given, subject only to the column's own constraints.
                    Me(Me.tablesp_RAMEclGenerate.originexposureColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like every accessor in this class, this property keeps no state of its own. Getter
            ''' and setter both go to the same column object of the owning table, so a later get
            ''' returns what the set stored, unless a ColumnChanging handler replaced the proposed
            ''' value in between.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property effectiveinterestrate() As String
                Get
                    ' Only InvalidCastException is caught here. Reading a row whose RowState is
                    ' Deleted makes the indexer throw DeletedRowInaccessibleException, which
                    ' leaves this block unwrapped. Code that walks a table that may hold deleted
                    ' rows has to check RowState before reading.
                    Try 
                        ' The rate comes back as text, not a number. Double.Parse without a
                        ' culture uses the current culture and allows group separators. Under a
                        ' culture where "." groups thousands, "12.5" therefore parses as 125
                        ' rather than 12.5.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.effectiveinterestrateColumn),String)
                    Catch e As System.InvalidCastException
                        ' This message is joined from two literals, "DBN" and "ull.". A text
                        ' search of this file for the word DBNull misses it, although the runtime
                        ' message is the same as in the other properties.
                        Throw New System.Data.StrongTypingException("The value for column 'effectiveinterestrate' in table 'sp_RAMEclGenerate' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' The argument becomes the proposed value for the column. If a ColumnChanging
                    ' handler assigns e.ProposedValue, that replacement is what gets stored and
                    ' what the getter returns afterwards, not the text passed to the setter.
                    Me(Me.tablesp_RAMEclGenerate.effectiveinterestrateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Accessor for currentexposure. No value is cached: each get reads the row again, so
            ''' two reads can differ when other code writes this column of the same row between
            ''' them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property currentexposure() As String
                Get
                    Try 
                        ' Nothing in this row relates currentexposure to originexposure. A current
                        ' value larger than the origin value, or one that is not numeric, is
                        ' stored and returned unchanged.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.currentexposureColumn),String)
                    Catch e As System.InvalidCastException
                        ' The caught exception goes in as the inner exception, so the original
                        ' conversion message and stack trace stay reachable through InnerException
                        ' of the StrongTypingException.
                        Throw New System.Data.StrongTypingException("The value for column 'currentexposure' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' On an Unchanged row, writing "900" here keeps the earlier text as the
                    ' Original version, readable through the row indexer with
                    ' DataRowVersion.Original, until AcceptChanges makes "900" the original too.
                    ' RejectChanges instead puts the earlier text back as current.
                    Me(Me.tablesp_RAMEclGenerate.currentexposureColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Accessor for collateraltypeid. CType from Object to String uses the Visual Basic
            ''' runtime conversion, so the getter converts whatever object the row holds and throws
            ''' only when that object has no conversion to String, DBNull among them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property collateraltypeid() As String
                Get
                    Try 
                        ' The collateral type id is text, so "7" and "007" do not match as strings
                        ' even if they stand for the same number.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.collateraltypeidColumn),String)
                    Catch e As System.InvalidCastException
                        ' StrongTypingException derives from DataException, so a handler that
                        ' catches DataException also receives this NULL case, together with
                        ' constraint and row-state errors raised by the data classes.
                        Throw New System.Data.StrongTypingException("The value for column 'collateraltypeid' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The row raises ColumnChanging before the value is stored and ColumnChanged
                    ' after. An exception thrown by a ColumnChanging handler stops the store and
                    ' comes out of this setter, and the previous value stays in place.
                    Me(Me.tablesp_RAMEclGenerate.collateraltypeidColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Accessor for collateralvalue. On a row made with NewRow and not yet added to a
            ''' table, the setter stores the text while RowState stays Detached. The row is only
            ''' tracked as Added once it is added to the table's Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property collateralvalue() As String
                Get
                    Try 
                        ' The getter returns the stored text as is. A value such as "1,000" keeps
                        ' its separator, and any numeric use needs a culture-aware parse.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.collateralvalueColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'collateralvalue' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.collateralvalueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Accessor for lgdoveride. Reading it changes neither RowState nor any row version and
            ''' raises no event; only the setter does, so reads have no effect on change tracking.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property lgdoveride() As String
                Get
                    Try 
                        ' An empty string in this column is returned as "" without an exception.
                        ' Only DBNull throws. Code that treats a blank override as absent must
                        ' test for both.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.lgdoverideColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'lgdoveride' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Inside BeginEdit this write only sets the proposed value. The current value
                    ' stays as it was until EndEdit, and CancelEdit drops the proposal so the
                    ' earlier text is current again.
                    Me(Me.tablesp_RAMEclGenerate.lgdoverideColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Accessor for creditstage. A ColumnChanging handler on the table sees every write
            ''' through this setter and can normalize it through e.ProposedValue before it is
            ''' stored, for example turning "02" into "2" so that later string comparisons match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property creditstage() As String
                Get
                    Try 
                        ' The credit stage is compared as text when compared through this
                        ' property. "2" and "02" are different strings, and String ordering puts
                        ' "10" before "2".
                        Return CType(Me(Me.tablesp_RAMEclGenerate.creditstageColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'creditstage' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.creditstageColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Accessor for manualrating. A comparison that should ignore case and outer spaces
            ''' must do so itself: String.Equals(a.Trim(), b.Trim(),
            ''' StringComparison.OrdinalIgnoreCase) treats "aa" and "AA " as equal, which an ordinal
            ''' comparison of the raw strings does not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property manualrating() As String
                Get
                    Try 
                        ' The rating is returned as raw text. Case and spacing are kept, so "aa"
                        ' and "AA " are different values to any string comparison.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.manualratingColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'manualrating' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.manualratingColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Accessor for manualratingagency. Setting rating and agency takes two setter calls,
            ''' each with its own ColumnChanging and ColumnChanged pair. Placing both between
            ''' BeginEdit and EndEdit makes the row raise one RowChanging and RowChanged pair for
            ''' the two changes together.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property manualratingagency() As String
                Get
                    Try 
                        ' The agency is held in its own column, independent of manualrating.
                        ' Either can be DBNull while the other has a value, and each getter throws
                        ' on its own NULL.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.manualratingagencyColumn),String)
                    Catch e As System.InvalidCastException
                        ' This message is joined with an empty trailing literal. The runtime text
                        ' is unchanged, but a search for the full literal on one line will not
                        ' find it.
                        Throw New System.Data.StrongTypingException("The value for column 'manualratingagency' in table 'sp_RAMEclGenerate' is DBNull."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.manualratingagencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Accessor for maturitydate. Because the setter takes any String, writing every date
            ''' in one fixed pattern with the invariant culture lets a single ParseExact call with
            ''' that pattern read every row the same way, whatever the current culture is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property maturitydate() As String
                Get
                    Try 
                        ' The maturity date is held as text, and this setter accepts any string.
                        ' Parsing must use an explicit format. "03/04" reads as March 4 or April 3
                        ' depending on the current culture.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.maturitydateColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'maturitydate' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.maturitydateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each yearly accessor touches only its own column. Setting expyr1 leaves the other 26
            ''' years as they were, so clearing or filling all years of a row takes 27 separate
            ''' writes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr1() As String
                Get
                    Try 
                        ' The yearly exposures are 27 separate columns, expyr1 to expyr27, with no
                        ' collection or indexer over them. A loop over years has to build the
                        ' name, for example "expyr" & 10 gives "expyr10", and look it up in the
                        ' table's Columns collection.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr1Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr1' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr1Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr2() As String
                Get
                    Try 
                        ' Same pattern as expyr1. A NULL in any single year throws only when that
                        ' year is read, so reading years 1 to 27 in order stops at the first NULL
                        ' year.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr2Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr2' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The yearly accessors differ only in the column object they use and the column name
            ''' in the message. A change to how one year is read or written has to be repeated in
            ''' all 27 to keep them behaving alike.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr3() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr3Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr3' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DataSet supports concurrent reads but not concurrent writes. Code that fills these
            ''' yearly columns from several threads has to serialize the setter calls itself, since
            ''' each write updates row versions and raises table events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr4() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr4Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr4' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr4Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Adding up the years takes a parse per year. With "100", "250" and "" in years 3 to
            ''' 5, Double.Parse of the empty fifth year throws FormatException, so the caller has to
            ''' decide how a blank year counts before summing the other two to 350.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr5() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr5Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr5' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr5Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Year numbers match property names one to one, with no offset. A zero-based loop
            ''' index i maps to the name "expyr" &amp; (i + 1), so i = 5 gives expyr6 and i = 26
            ''' gives expyr27.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr6() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr6Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr6' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr6Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A write to any single year marks the whole row Modified.
            ''' GetChanges(DataRowState.Modified) on the table then returns the row with all its
            ''' columns, not just the year that changed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr7() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr7Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr7' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr7Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each read goes through the indexer and the column object again. Reading all 27 years
            ''' costs 27 lookups per row, so a loop that uses the years of a row more than once is
            ''' better off holding them in local variables.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr8() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr8Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr8' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr8Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr9() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr9Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr9' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr9Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr10() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr10Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr10' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr10Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr11() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr11Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr11' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr11Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr12() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr12Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr12' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr12Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr13() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr13Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr13' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr13Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr14() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr14Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr14' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr14Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr15() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr15Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr15' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr15Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' HasVersion(DataRowVersion.Original) tells whether the row has an Original version at
            ''' all. It is False on a newly Added row, so comparing a year with its original only
            ''' works on rows that have been through AcceptChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr16() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr16Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr16' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr16Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr17() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr17Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr17' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr17Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Filling all 27 years of one row raises 27 ColumnChanging and 27 ColumnChanged
            ''' events, one pair per setter call, whether or not the row is in edit mode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr18() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr18Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr18' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr18Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr19() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr19Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr19' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr19Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr20() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr20Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr20' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr20Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr21() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr21Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr21' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr21Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For a row that is already Deleted, this year can still be read with the row indexer
            ''' and DataRowVersion.Original. This property cannot read it, because it asks for the
            ''' default version, which a deleted row does not have.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr22() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr22Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr22' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr22Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr23() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr23Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr23' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr23Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RejectChanges on the row undoes every write since the last AcceptChanges across all
            ''' columns at once. There is no per-column undo, so undoing one year alone means
            ''' writing the old text back, for example taken from the Original version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr24() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr24Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr24' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr24Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr25() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr25Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr25' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr25Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Writing a year on an Added row keeps it Added; only an Unchanged row moves to
            ''' Modified on a write. A new row is therefore still returned by
            ''' GetChanges(DataRowState.Added) after its years are filled.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr26() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr26Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr26' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RAMEclGenerate.expyr26Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property expyr27() As String
                Get
                    Try 
                        ' expyr27 is the last yearly column. Columns("expyr28") returns Nothing
                        ' rather than throwing, and passing that Nothing to the row indexer then
                        ' fails. A year loop must stop at 27.
                        Return CType(Me(Me.tablesp_RAMEclGenerate.expyr27Column),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'expyr27' in table 'sp_RAMEclGenerate' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' While the row is inside BeginEdit, constraint checks for this and the other
                    ' year writes wait until EndEdit, so a violation can surface as an exception
                    ' from EndEdit rather than from this setter.
                    Me(Me.tablesp_RAMEclGenerate.expyr27Column) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
