Option Strict Off
Option Explicit On

Namespace RS_RadarDerivative
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_RAMEclGenerateRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_RAMEclGenerate As sp_RAMEclGenerateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property originexposure() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.originexposureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'originexposure' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.originexposureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property effectiveinterestrate() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.effectiveinterestrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'effectiveinterestrate' in table 'sp_RAMEclGenerate' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.effectiveinterestrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property currentexposure() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.currentexposureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currentexposure' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.currentexposureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property collateraltypeid() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.collateraltypeidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'collateraltypeid' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.collateraltypeidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property collateralvalue() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.collateralvalueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'collateralvalue' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.collateralvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property lgdoveride() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.lgdoverideColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lgdoveride' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.lgdoverideColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property creditstage() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.creditstageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'creditstage' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.creditstageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property manualrating() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.manualratingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manualrating' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.manualratingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property manualratingagency() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.manualratingagencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manualratingagency' in table 'sp_RAMEclGenerate' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.manualratingagencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property maturitydate() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.maturitydateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maturitydate' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.maturitydateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr1' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr2' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr3' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr4() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr4' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr5() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr5' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr6() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr6' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr7() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr7' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr8() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr8' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr9() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr9' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr10() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr10' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr11() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr11' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr12() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr12' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr13() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr13' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr14() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr14' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr15() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr15' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr16() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr16' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr17() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr17' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr18() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr18' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr19() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr19' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr20() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr20' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr21() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr21' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr22() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr22' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr23() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr23' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr24() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr24' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr25() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr25' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr26() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr26' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property expyr27() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_RAMEclGenerate.expyr27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expyr27' in table 'sp_RAMEclGenerate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_RAMEclGenerate.expyr27Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
