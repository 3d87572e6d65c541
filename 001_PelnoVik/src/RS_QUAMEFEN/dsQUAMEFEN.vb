' Defines, inside the partial dsQUAMEFEN DataSet, twelve pairs of typed tables and typed rows,
' each table fixed to one TableName and each row built only through its own table. Creating a row
' goes from DataTable.NewRow, or Rows.Add with a list of values, to the table's NewRowFromBuilder
' override and then to the row's Friend constructor. Because of that chain, every row a table
' creates is an instance of its matching row class. The default Item property reads a row back by
' position and casts it to that class, and GetRowType reports the same class to the base table.
' The pairs share no state, and each table keeps its rows in its own Rows collection.
Namespace RS_QUAMEFEN
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class dsQUAMEFEN
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOCounterPartyCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCounterPartyCalsavoRow)
            
            ''' <summary>
            ''' Creates an empty table with no rows. The base constructor runs first and the name is
            ''' set afterwards, so callers never receive this table with a blank name.
            ''' </summary>
            Public Sub New()
                MyBase.New
                ' DataSet.Tables(name) looks a table up by this string, and DataAdapter table
                ' mappings and XML elements are matched against it. Changing the text here breaks
                ' any of those that still use the old string.
                Me.TableName = "aaDORDAVIOCounterPartyCalsavo"
            End Sub
            
            ''' <summary>
            ''' Zero-based position into Rows, which keeps insertion order. With three rows, indexes
            ''' 0 to 2 return rows and 3 throws IndexOutOfRangeException. A row marked Deleted stays
            ''' in Rows until AcceptChanges, so a position can still land on it.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCounterPartyCalsavoRow
                Get
                    ' The cast succeeds for every row this table created, because
                    ' NewRowFromBuilder below always returns this row class.
                    Return CType(Me.Rows(index),aaDORDAVIOCounterPartyCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The base DataTable calls this each time NewRow runs and passes in a builder bound to
            ''' this table. Returning the typed row here is what gives every row in the table its
            ''' typed class.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOCounterPartyCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Has to name the same class that NewRowFromBuilder builds, so the type the base table
            ''' reports matches the rows it actually holds.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOCounterPartyCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOCounterPartyCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend keeps direct construction inside this assembly. Outside code gets rows from
            ''' the table's NewRow, which supplies the builder that binds the row to its table.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOCounterPartyCalsavoJoinTypeDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCounterPartyCalsavoJoinTypeRow)
            
            ''' <summary>
            ''' Same pattern as the first table: it starts empty, and the name is assigned after the
            ''' base constructor has finished.
            ''' </summary>
            Public Sub New()
                MyBase.New
                ' The string must match the name used by whatever fills or reads this table by
                ' name. With a name mismatch, a DataAdapter fill or an XML read ends up in a
                ' different table instead of this one.
                Me.TableName = "aaDORDAVIOCounterPartyCalsavoJoinType"
            End Sub
            
            ''' <summary>
            ''' table(i) reads a row by position without a cast at the call site. A negative index
            ''' or one equal to Rows.Count throws.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCounterPartyCalsavoJoinTypeRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOCounterPartyCalsavoJoinTypeRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Add with an array of values also goes through NewRow, so rows added that way
            ''' are typed as well.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOCounterPartyCalsavoJoinTypeRow(builder)
            End Function
            
            ''' <summary>
            ''' Returns the class built by the override above, and the two must change together.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOCounterPartyCalsavoJoinTypeRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOCounterPartyCalsavoJoinTypeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The row gets its table link and column storage only from the builder, so this
            ''' constructor adds nothing beyond passing that builder on.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOCounterPartyGroupCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCounterPartyGroupCalsavoRow)
            
            ''' <summary>
            ''' Table and row follow the same create, read and type pattern as the pairs above.
            ''' </summary>
            Public Sub New()
                MyBase.New
                ' A DataSet rejects a second table with the same name and namespace when it is
                ' added to Tables, so this name has to stay distinct from the other eleven.
                Me.TableName = "aaDORDAVIOCounterPartyGroupCalsavo"
            End Sub
            
            ''' <summary>
            ''' Returns rows in the order they were added to Rows. It does not reflect any sort
            ''' applied through a DataView.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCounterPartyGroupCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOCounterPartyGroupCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Without this override the base table would build plain DataRow objects, and the cast
            ''' in Item would then throw InvalidCastException.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOCounterPartyGroupCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOCounterPartyGroupCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOCounterPartyGroupCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Only reached through NewRowFromBuilder of the group table, which hands over the
            ''' builder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOCounterPartyTypeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCounterPartyTypeCalsavoRow)
            
            ''' <summary>
            ''' The table starts empty; it holds rows only after something adds or fills them.
            ''' </summary>
            Public Sub New()
                MyBase.New
                ' One of the twelve fixed names looked up in Tables.
                Me.TableName = "aaDORDAVIOCounterPartyTypeCalsavo"
            End Sub
            
            ''' <summary>
            ''' Returns the same row object that Rows holds; no new row is created on each read, so
            ''' edits made through it change the table.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCounterPartyTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOCounterPartyTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Builds the typed row that the cast in Item depends on.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOCounterPartyTypeCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Kept in step with NewRowFromBuilder above.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOCounterPartyTypeCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOCounterPartyTypeCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Direct construction is limited to this assembly; everyone else obtains a row through
            ''' the table.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOCustodianCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCustodianCalsavoRow)
            
            ''' <summary>
            ''' Sets up an empty table under its fixed name.
            ''' </summary>
            Public Sub New()
                MyBase.New
                ' DataSet.Tables("aaDORDAVIOCustodianCalsavo") finds this table by this exact
                ' name.
                Me.TableName = "aaDORDAVIOCustodianCalsavo"
            End Sub
            
            ''' <summary>
            ''' For a table holding one row, index 0 returns it and index 1 throws.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCustodianCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOCustodianCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' NewRow on this table always ends here, so every row it creates is an
            ''' aaDORDAVIOCustodianCalsavoRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOCustodianCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Names the row class, matching the override above.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOCustodianCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOCustodianCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The builder passed in comes from this table, so the new row belongs to it.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOFundCustodianTaggingCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOFundCustodianTaggingCalsavoRow)
            
            ''' <summary>
            ''' Same pattern: an empty table with a fixed name.
            ''' </summary>
            Public Sub New()
                MyBase.New
                ' Renaming this breaks any lookup or mapping that uses the old string.
                Me.TableName = "aaDORDAVIOFundCustodianTaggingCalsavo"
            End Sub
            
            ''' <summary>
            ''' The cast depends on every row in Rows having been built by NewRowFromBuilder below.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFundCustodianTaggingCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOFundCustodianTaggingCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Hooked into NewRow by the base class, so callers never call it themselves.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOFundCustodianTaggingCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOFundCustodianTaggingCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOFundCustodianTaggingCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Passes the builder on unchanged; the base DataRow does all the setup.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOIssueSizeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOIssueSizeCalsavoRow)
            
            ''' <summary>
            ''' Starts empty; its name is set once the base constructor has finished.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOIssueSizeCalsavo"
            End Sub
            
            ''' <summary>
            ''' A position reads a row even if it is marked Deleted but not yet removed by
            ''' AcceptChanges.
            ''' </summary>
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOIssueSizeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOIssueSizeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Produces the typed row for the issue size table.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOIssueSizeCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOIssueSizeCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOIssueSizeCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend constructor, reached only through the table's row creation.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOIssuerCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOIssuerCalsavoRow)
            
            ''' <summary>
            ''' Same create, read and type pattern as the other tables.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOIssuerCalsavo"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOIssuerCalsavoRow
                Get
                    ' Throws for any index outside 0 to Rows.Count minus 1.
                    Return CType(Me.Rows(index),aaDORDAVIOIssuerCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Keeps every row in this table typed as aaDORDAVIOIssuerCalsavoRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOIssuerCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOIssuerCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOIssuerCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The builder links the row to the issuer table that created it.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIONomineeCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONomineeCalsavoRow)
            
            ''' <summary>
            ''' An empty table whose name matches what fills or reads it.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIONomineeCalsavo"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIONomineeCalsavoRow
                Get
                    ' Reads an existing row by its position in Rows.
                    Return CType(Me.Rows(index),aaDORDAVIONomineeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Called for each NewRow, and for each Rows.Add that takes a list of values.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIONomineeCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIONomineeCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIONomineeCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Construction happens only through the nominee table's builder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaUTFFundHouseCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaUTFFundHouseCalsavoRow)
            
            ''' <summary>
            ''' Same pattern for the fund house table.
            ''' </summary>
            Public Sub New()
                MyBase.New
                ' This string is the key this table is found by in the DataSet.
                Me.TableName = "aaUTFFundHouseCalsavo"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaUTFFundHouseCalsavoRow
                Get
                    ' Casts by position; an index past the last row throws.
                    Return CType(Me.Rows(index),aaUTFFundHouseCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the fund house row class for every new row.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaUTFFundHouseCalsavoRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaUTFFundHouseCalsavoRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaUTFFundHouseCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Receives its table link from the builder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class paaDORDAVIOCounterPartyCalsavoLookUpDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOCounterPartyCalsavoLookUpRow)
            
            ''' <summary>
            ''' Starts empty and is named before any caller can use it.
            ''' </summary>
            Public Sub New()
                MyBase.New
                ' The name differs from the table without the leading p and the LookUp suffix, so
                ' each of the two is found by its own string.
                Me.TableName = "paaDORDAVIOCounterPartyCalsavoLookUp"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOCounterPartyCalsavoLookUpRow
                Get
                    ' Returns a row from this table only, never from the similarly named table
                    ' above.
                    Return CType(Me.Rows(index),paaDORDAVIOCounterPartyCalsavoLookUpRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Builds rows of this table's own class, separate from
            ''' aaDORDAVIOCounterPartyCalsavoRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New paaDORDAVIOCounterPartyCalsavoLookUpRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIOCounterPartyCalsavoLookUpRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class paaDORDAVIOCounterPartyCalsavoLookUpRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Construction goes through this table's builder only.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class paaDORDAVIOCustodianCalsavoCountry_SelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of paaDORDAVIOCustodianCalsavoCountry_SelectRow)
            
            ''' <summary>
            ''' The last pair in the DataSet follows the same pattern as the others.
            ''' </summary>
            Public Sub New()
                MyBase.New
                ' The underscore belongs to the name, so lookups must use the string exactly as
                ' written here.
                Me.TableName = "paaDORDAVIOCustodianCalsavoCountry_Select"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As paaDORDAVIOCustodianCalsavoCountry_SelectRow
                Get
                    ' Throws IndexOutOfRangeException for a position past the end, including any
                    ' index on an empty table.
                    Return CType(Me.Rows(index),paaDORDAVIOCustodianCalsavoCountry_SelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Makes every row this table creates a paaDORDAVIOCustodianCalsavoCountry_SelectRow.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New paaDORDAVIOCustodianCalsavoCountry_SelectRow(builder)
            End Function
            
            ''' <summary>
            ''' Must stay in step with the override above.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(paaDORDAVIOCustodianCalsavoCountry_SelectRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class paaDORDAVIOCustodianCalsavoCountry_SelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Only this table's NewRow reaches this constructor, passing its own builder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
