Option Strict Off
Option Explicit On

Namespace RS_GarleNo
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaAAAGSTClientCalsavoRow
        Inherits Global.System.Data.DataRow
        
        Private tableaaAAAGSTClientCalsavo As aaAAAGSTClientCalsavoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTNo() As String
            Get
                Return CType(Me(Me.tableaaAAAGSTClientCalsavo.GSTNoColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAGSTClientCalsavo.GSTNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTRegoDate() As Date
            Get
                Return CType(Me(Me.tableaaAAAGSTClientCalsavo.GSTRegoDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaAAAGSTClientCalsavo.GSTRegoDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qClientType() As String
            Get
                Return CType(Me(Me.tableaaAAAGSTClientCalsavo.qClientTypeColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAGSTClientCalsavo.qClientTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContactPerson() As String
            Get
                Return CType(Me(Me.tableaaAAAGSTClientCalsavo.ContactPersonColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAGSTClientCalsavo.ContactPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaAAAGSTClientCalsavo.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableaaAAAGSTClientCalsavo.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaAAAGSTClientCalsavo.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableaaAAAGSTClientCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GenerateGAFTxtRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenerateGAFTxt As sp_GenerateGAFTxtDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenerateGAFTxt = CType(Me.Table,sp_GenerateGAFTxtDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col1' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col2' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col3' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col4() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col4' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col5() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col5' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col6() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col6' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col7() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col7' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col8() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col8' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col9() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col9' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col10() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col10' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col11() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col11' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col12() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col12' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col13() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col13' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col14() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col14' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Col15() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGAFTxt.Col15Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Col15' in table 'sp_GenerateGAFTxt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGAFTxt.Col15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol1Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol1Null()
            Me(Me.tablesp_GenerateGAFTxt.Col1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol2Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol2Null()
            Me(Me.tablesp_GenerateGAFTxt.Col2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol3Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol3Null()
            Me(Me.tablesp_GenerateGAFTxt.Col3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol4Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol4Null()
            Me(Me.tablesp_GenerateGAFTxt.Col4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol5Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol5Null()
            Me(Me.tablesp_GenerateGAFTxt.Col5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol6Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol6Null()
            Me(Me.tablesp_GenerateGAFTxt.Col6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol7Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol7Null()
            Me(Me.tablesp_GenerateGAFTxt.Col7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol8Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol8Null()
            Me(Me.tablesp_GenerateGAFTxt.Col8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol9Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol9Null()
            Me(Me.tablesp_GenerateGAFTxt.Col9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol10Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol10Null()
            Me(Me.tablesp_GenerateGAFTxt.Col10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol11Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol11Null()
            Me(Me.tablesp_GenerateGAFTxt.Col11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol12Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol12Null()
            Me(Me.tablesp_GenerateGAFTxt.Col12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol13Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol13Null()
            Me(Me.tablesp_GenerateGAFTxt.Col13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol14Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol14Null()
            Me(Me.tablesp_GenerateGAFTxt.Col14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCol15Null() As Boolean
            Return Me.IsNull(Me.tablesp_GenerateGAFTxt.Col15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCol15Null()
            Me(Me.tablesp_GenerateGAFTxt.Col15Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GenerateGSTGAFRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GenerateGSTGAF As sp_GenerateGSTGAFDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GenerateGSTGAF = CType(Me.Table,sp_GenerateGSTGAFDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGAFTrnID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.qGAFTrnIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qGAFTrnID' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.qGAFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qScrTrnID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.qScrTrnIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qScrTrnID' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.qScrTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qScrPolicyNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.qScrPolicyNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qScrPolicyNo' in table 'sp_GenerateGSTGAF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.qScrPolicyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ScrUnderlyingValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GenerateGSTGAF.ScrUnderlyingValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScrUnderlyingValue' in table 'sp_GenerateGSTGAF' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GenerateGSTGAF.ScrUnderlyingValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
