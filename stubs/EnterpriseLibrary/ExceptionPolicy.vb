' Stands in for the Enterprise Library exception handling block
' (Microsoft.Practices.EnterpriseLibrary.ExceptionHandling): a policy named in the program's
' configuration file runs its handlers on an exception and tells the caller whether to rethrow.
' README gives the shape of the configuration section.
Imports System.Configuration
Imports Microsoft.Practices.EnterpriseLibrary.ExceptionHandling.Configuration

Namespace ExceptionHandling

    Public Interface IExceptionHandler
        ''' <summary>Handles the exception and returns the one that the next handler gets.</summary>
        Function HandleException(ByVal exception As Exception, ByVal handlingInstanceId As Guid) As Exception
    End Interface

    ''' <summary>What the policy does once its handlers have run.</summary>
    Public Enum PostHandlingAction
        ''' <summary>HandleException returns False: the caller goes on.</summary>
        None
        ''' <summary>HandleException returns True: the caller rethrows.</summary>
        NotifyRethrow
        ''' <summary>HandleException throws the exception that the last handler returned.</summary>
        ThrowNewException
    End Enum

    Public NotInheritable Class ExceptionPolicy
        Private Shared ReadOnly Policies As New Dictionary(Of String, List(Of PolicyEntry))

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Runs the handlers that the named policy gives for the exception's type (the entry for its
        ''' own type or else for its nearest base type), each on what the one before returned, and
        ''' returns True when the caller should rethrow. An exception that no entry of the policy
        ''' covers is not handled, and True is returned. A policy that the configuration file does
        ''' not name throws ConfigurationErrorsException.
        ''' </summary>
        Public Shared Function HandleException(ByVal exceptionToHandle As Exception, ByVal policyName As String) As Boolean
            Dim entries As List(Of PolicyEntry) = GetPolicy(policyName)
            Dim entry As PolicyEntry = Nothing
            Dim covered As Type = exceptionToHandle.GetType()
            Do While entry Is Nothing AndAlso covered IsNot Nothing
                entry = entries.Find(Function(e) e.ExceptionType Is covered)
                covered = covered.BaseType
            Loop
            If entry Is Nothing Then Return True

            Dim handlingInstanceId As Guid = Guid.NewGuid()
            Dim handled As Exception = exceptionToHandle
            For Each handler As IExceptionHandler In entry.Handlers
                handled = handler.HandleException(handled, handlingInstanceId)
            Next

            Select Case entry.PostHandlingAction
                Case PostHandlingAction.None
                    Return False
                Case PostHandlingAction.NotifyRethrow
                    Return True
                Case Else
                    Throw handled
            End Select
        End Function

        ''' <summary>The policy's entries, with their handlers built once, on its first use.</summary>
        Private Shared Function GetPolicy(ByVal policyName As String) As List(Of PolicyEntry)
            SyncLock Policies
                Dim entries As List(Of PolicyEntry) = Nothing
                If Policies.TryGetValue(policyName, entries) Then Return entries

                Dim settings As ExceptionHandlingSettings = TryCast(ConfigurationManager.GetSection(ExceptionHandlingSettings.SectionName), ExceptionHandlingSettings)
                Dim policy As ExceptionPolicyData = If(settings Is Nothing, Nothing, settings.ExceptionPolicies.Find(policyName))
                If policy Is Nothing Then
                    Throw New ConfigurationErrorsException("The exception policy """ & policyName & """ is not configured in the """ & ExceptionHandlingSettings.SectionName & """ section of the application configuration file.")
                End If

                entries = New List(Of PolicyEntry)
                For Each typeData As ExceptionTypeData In policy.ExceptionTypes
                    Dim entry As New PolicyEntry With {.ExceptionType = Type.GetType(typeData.Type, True), .PostHandlingAction = typeData.PostHandlingAction}
                    For Each handlerData As CustomHandlerData In typeData.ExceptionHandlers
                        entry.Handlers.Add(CType(Activator.CreateInstance(Type.GetType(handlerData.Type, True), handlerData.Attributes), IExceptionHandler))
                    Next
                    entries.Add(entry)
                Next
                Policies.Add(policyName, entries)
                Return entries
            End SyncLock
        End Function

        Private Class PolicyEntry
            Public ExceptionType As Type
            Public PostHandlingAction As PostHandlingAction
            Public ReadOnly Handlers As New List(Of IExceptionHandler)
        End Class
    End Class

End Namespace
