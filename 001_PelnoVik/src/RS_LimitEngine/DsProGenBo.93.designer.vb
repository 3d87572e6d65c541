Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexAttributionWrkRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightCash() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.WeightCashColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.WeightCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightBond() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.WeightBondColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.WeightBondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight0() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight0Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight1() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight1Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight2() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight2Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight3() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight3Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight4() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight4Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight5() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight5Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight6() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight6Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight7() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight7Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight8() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight8Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight9() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight9Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight10() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight10Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight11() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight11Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight12() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight12Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight13() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight13Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight14() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight14Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight15() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight15Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight16() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight16Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight17() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight17Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight18() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight18Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight19() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight19Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight20() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight20Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight21() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight21Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight22() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight22Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight23() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight23Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight24() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight24Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight25() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight25Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight26() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight26Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight27() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight27Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight28() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight28Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight29() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight29Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight30() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Weight30Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Weight30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReturnCash() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.ReturnCashColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.ReturnCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReturnBond() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.ReturnBondColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.ReturnBondColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return0() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return0Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return1() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return1Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return2() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return2Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return3() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return3Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return4() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return4Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return5() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return5Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return6() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return6Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return7() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return7Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return8() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return8Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return9() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return9Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return10() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return10Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return11() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return11Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return12() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return12Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return13() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return13Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return14() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return14Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return15() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return15Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return16() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return16Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return17() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return17Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return18() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return18Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return19() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return19Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return20() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return20Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return21() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return21Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return22() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return22Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return23() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return23Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return24() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return24Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return25() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return25Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return26() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return26Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return27() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return27Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return28() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return28Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return29() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return29Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Return30() As Double
            Get
                Return CType(Me(Me.tableLorvoVexAttributionWrk.Return30Column),Double)
            End Get
            Set
                Me(Me.tableLorvoVexAttributionWrk.Return30Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
