' Part of the stand-in for the back-end WCF server (see StandInHost): the service class. It emits at
' run time one class that implements the contract interface of every endpoint hosted, every method
' of it handing its arguments to OperationHandler.Invoke and returning what that gives, ByRef
' arguments included. No operation has code of its own.
Imports System.IO
Imports System.Reflection
Imports System.Reflection.Emit
Imports System.ServiceModel.Description

Friend NotInheritable Class ServiceTypeBuilder

    Private Shared ReadOnly Builder As ModuleBuilder = AppDomain.CurrentDomain.DefineDynamicAssembly(New AssemblyName("StandInServices"), AssemblyBuilderAccess.Run).DefineDynamicModule("StandInServices")
    Private Shared ReadOnly InvokeMethod As MethodInfo = GetType(OperationHandler).GetMethod("Invoke")
    Private Shared TypeCount As Integer

    ''' <summary>A class that implements the contract of every endpoint (and the interfaces each inherits).</summary>
    Public Shared Function Build(ByVal Endpoints As IEnumerable(Of ServiceEndpoint), ByVal Handler As OperationHandler) As Type
        SyncLock Builder
            TypeCount += 1
            Dim ServiceOf As New Dictionary(Of Type, String)
            For Each Endpoint As ServiceEndpoint In Endpoints
                Dim ServiceName As String = Path.GetFileNameWithoutExtension(Endpoint.Address.Uri.AbsolutePath)
                For Each Item As Type In {Endpoint.Contract.ContractType}.Concat(Endpoint.Contract.ContractType.GetInterfaces())
                    If Not ServiceOf.ContainsKey(Item) Then ServiceOf.Add(Item, ServiceName)
                Next
            Next
            Dim ServiceType As TypeBuilder = Builder.DefineType("StandIn.Services" & TypeCount, TypeAttributes.Public Or TypeAttributes.Class Or TypeAttributes.Sealed, GetType(Object), ServiceOf.Keys.ToArray())
            ServiceType.DefineDefaultConstructor(MethodAttributes.Public)
            For Each Item As Type In ServiceOf.Keys
                For Each Method As MethodInfo In Item.GetMethods()
                    Dim Index As Integer = OperationHandler.Register(Handler, ServiceOf(Item), Method)
                    ServiceType.DefineMethodOverride(Forward(ServiceType, Item, Method, Index), Method)
                Next
            Next
            Return ServiceType.CreateType()
        End SyncLock
    End Function

    ''' <summary>
    ''' The method's body: the arguments go into an Object array, OperationHandler.Invoke(Index, array)
    ''' answers, the ByRef arguments are read back from the array and its result is returned.
    ''' </summary>
    Private Shared Function Forward(ByVal ServiceType As TypeBuilder, ByVal Item As Type, ByVal Method As MethodInfo, ByVal Index As Integer) As MethodBuilder
        Dim Parameters As ParameterInfo() = Method.GetParameters()
        Dim ParameterTypes As Type() = Array.ConvertAll(Parameters, Function(P) P.ParameterType)
        Dim Body As MethodBuilder = ServiceType.DefineMethod(Item.FullName & "." & Method.Name, MethodAttributes.Private Or MethodAttributes.HideBySig Or MethodAttributes.NewSlot Or MethodAttributes.Virtual Or MethodAttributes.Final, Method.ReturnType, ParameterTypes)
        Dim IL As ILGenerator = Body.GetILGenerator()
        Dim Args As LocalBuilder = IL.DeclareLocal(GetType(Object()))
        IL.Emit(OpCodes.Ldc_I4, Parameters.Length)
        IL.Emit(OpCodes.Newarr, GetType(Object))
        IL.Emit(OpCodes.Stloc, Args)
        For i As Integer = 0 To Parameters.Length - 1
            Dim ElementType As Type = ValueTypeOf(ParameterTypes(i))
            IL.Emit(OpCodes.Ldloc, Args)
            IL.Emit(OpCodes.Ldc_I4, i)
            IL.Emit(OpCodes.Ldarg, CShort(i + 1))
            If ParameterTypes(i).IsByRef Then IL.Emit(OpCodes.Ldobj, ElementType)
            If ElementType.IsValueType Then IL.Emit(OpCodes.Box, ElementType)
            IL.Emit(OpCodes.Stelem_Ref)
        Next
        IL.Emit(OpCodes.Ldc_I4, Index)
        IL.Emit(OpCodes.Ldloc, Args)
        IL.Emit(OpCodes.Call, InvokeMethod)
        Dim Result As LocalBuilder = IL.DeclareLocal(GetType(Object))
        IL.Emit(OpCodes.Stloc, Result)
        For i As Integer = 0 To Parameters.Length - 1
            If ParameterTypes(i).IsByRef Then
                IL.Emit(OpCodes.Ldarg, CShort(i + 1))
                IL.Emit(OpCodes.Ldloc, Args)
                IL.Emit(OpCodes.Ldc_I4, i)
                IL.Emit(OpCodes.Ldelem_Ref)
                IL.Emit(OpCodes.Unbox_Any, ValueTypeOf(ParameterTypes(i)))
                IL.Emit(OpCodes.Stobj, ValueTypeOf(ParameterTypes(i)))
            End If
        Next
        If Method.ReturnType IsNot GetType(Void) Then
            IL.Emit(OpCodes.Ldloc, Result)
            IL.Emit(OpCodes.Unbox_Any, Method.ReturnType)
        End If
        IL.Emit(OpCodes.Ret)
        Return Body
    End Function

    Private Shared Function ValueTypeOf(ByVal ParameterType As Type) As Type
        Return If(ParameterType.IsByRef, ParameterType.GetElementType(), ParameterType)
    End Function

End Class
