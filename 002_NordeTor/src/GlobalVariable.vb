''' <summary>
''' Shared state: the validation client and company ID, set by ValidationManager.Initialize.
''' </summary>
Module GlobalVariable

    Public _ValidationService As NordeTor.RS_Validation.ValidationServiceClient
    Public strCompany As String

End Module
