Option Strict On
Option Explicit On


Namespace FileStore
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CANM8FileStoreSoapClient
        Inherits System.ServiceModel.ClientBase(Of FileStore.CANM8FileStoreSoap)
        Implements FileStore.CANM8FileStoreSoap
        
        ''' <summary>
        ''' This takes the endpoint for this contract from the configuration file. With no matching
        ''' endpoint, or more than one, construction throws. After a fault, the channel cannot be
        ''' used again, and the instance has to be aborted and replaced.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match an endpoint entry for this contract in the configuration file.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address given here replaces the one in the named endpoint entry. The binding still
        ''' comes from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This needs no configuration file, because binding and address are both given in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Test(ByVal request As FileStore.TestRequest) As FileStore.TestResponse Implements FileStore.CANM8FileStoreSoap.Test
            ' This passes the request message to the channel unchanged. The overload below builds
            ' the message from plain arguments.
            Return MyBase.Channel.Test(request)
        End Function
        
        Public Function Test() As String
            Dim inValue As FileStore.TestRequest = New FileStore.TestRequest()
            inValue.Body = New FileStore.TestRequestBody()
            ' The cast sends the call through the contract method that takes the whole request
            ' message, so the body built above travels as one message. Without it, overload
            ' resolution would call this method again.
            Dim retVal As FileStore.TestResponse = CType(Me,FileStore.CANM8FileStoreSoap).Test(inValue)
            Return retVal.Body.TestResult
        End Function
        
        ''' <summary>
        ''' The version arrives as a Single. Single cannot hold most decimal fractions exactly, so
        ''' CSng(1.1) = 1.1 is False, because the Single widens to 1.10000002384... before the
        ''' compare. Compare Single with Single, or use a tolerance.
        ''' </summary>
        Public Function GetLatestProgrammerVersion() As Single Implements FileStore.CANM8FileStoreSoap.GetLatestProgrammerVersion
            Return MyBase.Channel.GetLatestProgrammerVersion
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FileStore_CANM8FileStoreSoap_ScannerEnabled(ByVal request As FileStore.ScannerEnabledRequest) As FileStore.ScannerEnabledResponse Implements FileStore.CANM8FileStoreSoap.ScannerEnabled
            Return MyBase.Channel.ScannerEnabled(request)
        End Function
        
        Public Function ScannerEnabled(ByVal Email As String) As Boolean
            Dim inValue As FileStore.ScannerEnabledRequest = New FileStore.ScannerEnabledRequest()
            inValue.Body = New FileStore.ScannerEnabledRequestBody()
            inValue.Body.Email = Email
            Dim retVal As FileStore.ScannerEnabledResponse = CType(Me,FileStore.CANM8FileStoreSoap).ScannerEnabled(inValue)
            ' This reads the result from the reply body, so a reply without a body ends in a
            ' NullReferenceException rather than returning False.
            Return retVal.Body.ScannerEnabledResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AuthenticateCustomer(ByVal request As FileStore.AuthenticateCustomerRequest) As FileStore.AuthenticateCustomerResponse Implements FileStore.CANM8FileStoreSoap.AuthenticateCustomer
            Return MyBase.Channel.AuthenticateCustomer(request)
        End Function
        
        ''' <summary>
        ''' The four values go into the body unchanged, with no checks here. A Nothing value is
        ''' passed on as it is.
        ''' </summary>
        Public Function AuthenticateCustomer(ByVal Email As String, ByVal Password As String, ByVal VSCOMID As String, ByVal SoftwareId As String) As FileStore.AuthenticateCustomerReturn
            Dim inValue As FileStore.AuthenticateCustomerRequest = New FileStore.AuthenticateCustomerRequest()
            inValue.Body = New FileStore.AuthenticateCustomerRequestBody()
            inValue.Body.Email = Email
            inValue.Body.Password = Password
            inValue.Body.VSCOMID = VSCOMID
            inValue.Body.SoftwareId = SoftwareId
            Dim retVal As FileStore.AuthenticateCustomerResponse = CType(Me,FileStore.CANM8FileStoreSoap).AuthenticateCustomer(inValue)
            Return retVal.Body.AuthenticateCustomerResult
        End Function
        
        ''' <summary>
        ''' This returns whatever the service sends. This method does not judge the date itself.
        ''' </summary>
        Public Function ValidateBirthDate(ByVal BirthDate As Date) As FileStore.BirthDateCheckReturn Implements FileStore.CANM8FileStoreSoap.ValidateBirthDate
            Return MyBase.Channel.ValidateBirthDate(BirthDate)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ValidateBirthDateEmail(ByVal request As FileStore.ValidateBirthDateEmailRequest) As FileStore.ValidateBirthDateEmailResponse Implements FileStore.CANM8FileStoreSoap.ValidateBirthDateEmail
            Return MyBase.Channel.ValidateBirthDateEmail(request)
        End Function
        
        ''' <summary>
        ''' This is the same check as ValidateBirthDate with an email address added. Both return
        ''' BirthDateCheckReturn.
        ''' </summary>
        Public Function ValidateBirthDateEmail(ByVal BirthDate As Date, ByVal Email As String) As FileStore.BirthDateCheckReturn
            Dim inValue As FileStore.ValidateBirthDateEmailRequest = New FileStore.ValidateBirthDateEmailRequest()
            inValue.Body = New FileStore.ValidateBirthDateEmailRequestBody()
            inValue.Body.BirthDate = BirthDate
            inValue.Body.Email = Email
            Dim retVal As FileStore.ValidateBirthDateEmailResponse = CType(Me,FileStore.CANM8FileStoreSoap).ValidateBirthDateEmail(inValue)
            Return retVal.Body.ValidateBirthDateEmailResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAvailableSoftware(ByVal request As FileStore.GetAvailableSoftwareRequest) As FileStore.GetAvailableSoftwareResponse Implements FileStore.CANM8FileStoreSoap.GetAvailableSoftware
            Return MyBase.Channel.GetAvailableSoftware(request)
        End Function
        
        ''' <summary>
        ''' The argument order here is Email, Password, SoftwareCode, HardwareCode, VSCOMID,
        ''' SoftwareId, the same as GetAvailableDocuments. Keep call sites in this order, because
        ''' every argument is a String and a swap still compiles.
        ''' </summary>
        Public Function GetAvailableSoftware(ByVal Email As String, ByVal Password As String, ByVal SoftwareCode As String, ByVal HardwareCode As String, ByVal VSCOMID As String, ByVal SoftwareId As String) As FileStore.ProductListItem()
            Dim inValue As FileStore.GetAvailableSoftwareRequest = New FileStore.GetAvailableSoftwareRequest()
            inValue.Body = New FileStore.GetAvailableSoftwareRequestBody()
            inValue.Body.Email = Email
            inValue.Body.Password = Password
            inValue.Body.SoftwareCode = SoftwareCode
            inValue.Body.HardwareCode = HardwareCode
            inValue.Body.VSCOMID = VSCOMID
            inValue.Body.SoftwareId = SoftwareId
            Dim retVal As FileStore.GetAvailableSoftwareResponse = CType(Me,FileStore.CANM8FileStoreSoap).GetAvailableSoftware(inValue)
            Return retVal.Body.GetAvailableSoftwareResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetAvailableDocuments(ByVal request As FileStore.GetAvailableDocumentsRequest) As FileStore.GetAvailableDocumentsResponse Implements FileStore.CANM8FileStoreSoap.GetAvailableDocuments
            Return MyBase.Channel.GetAvailableDocuments(request)
        End Function
        
        ''' <summary>
        ''' This returns the same ProductListItem array type as GetAvailableSoftware, so callers can
        ''' handle both lists the same way.
        ''' </summary>
        Public Function GetAvailableDocuments(ByVal Email As String, ByVal Password As String, ByVal SoftwareCode As String, ByVal HardwareCode As String, ByVal VSCOMID As String, ByVal SoftwareId As String) As FileStore.ProductListItem()
            Dim inValue As FileStore.GetAvailableDocumentsRequest = New FileStore.GetAvailableDocumentsRequest()
            inValue.Body = New FileStore.GetAvailableDocumentsRequestBody()
            inValue.Body.Email = Email
            inValue.Body.Password = Password
            inValue.Body.SoftwareCode = SoftwareCode
            inValue.Body.HardwareCode = HardwareCode
            inValue.Body.VSCOMID = VSCOMID
            inValue.Body.SoftwareId = SoftwareId
            Dim retVal As FileStore.GetAvailableDocumentsResponse = CType(Me,FileStore.CANM8FileStoreSoap).GetAvailableDocuments(inValue)
            Return retVal.Body.GetAvailableDocumentsResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetFileById(ByVal request As FileStore.GetFileByIdRequest) As FileStore.GetFileByIdResponse Implements FileStore.CANM8FileStoreSoap.GetFileById
            Return MyBase.Channel.GetFileById(request)
        End Function
        
        ''' <summary>
        ''' FileId is the only argument that is not a String. The file is returned as a String.
        ''' </summary>
        Public Function GetFileById(ByVal Email As String, ByVal Password As String, ByVal FileId As Integer, ByVal VSCOMID As String, ByVal SoftwareId As String) As String
            Dim inValue As FileStore.GetFileByIdRequest = New FileStore.GetFileByIdRequest()
            inValue.Body = New FileStore.GetFileByIdRequestBody()
            inValue.Body.Email = Email
            inValue.Body.Password = Password
            inValue.Body.FileId = FileId
            inValue.Body.VSCOMID = VSCOMID
            inValue.Body.SoftwareId = SoftwareId
            Dim retVal As FileStore.GetFileByIdResponse = CType(Me,FileStore.CANM8FileStoreSoap).GetFileById(inValue)
            Return retVal.Body.GetFileByIdResult
        End Function
    End Class
    
    ''' <summary>
    ''' This is sent by member name, not by number, so renaming a member breaks the exchange with
    ''' the service. A name the service sends that is not listed here fails deserialization.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="AuthenticateCustomerReturn", [Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Enum AuthenticateCustomerReturn As Integer
        
        ''' <summary>
        ''' Zero is Valid, so a variable of this type that was never assigned already reads as
        ''' Valid.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Valid = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InValid = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        VSComIdInValid = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SoftwareIdInvalid = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SoftwareMoved = 4
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BirthDateCheckReturn", [Namespace]:="http://tempuri.org/")>  _
    Public Enum BirthDateCheckReturn As Integer
        
        ''' <summary>
        ''' Zero is InDate, so a variable of this type that was never assigned already reads as
        ''' InDate.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InDate = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OutOfDate = 1
    End Enum
    
    ''' <summary>
    ''' The endpoint entries in the configuration file find this contract by this ConfigurationName.
    ''' Renaming it makes the constructors that read configuration fail to find an endpoint.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FileStore.CANM8FileStoreSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface CANM8FileStoreSoap
        
        'CODEGEN: Generating message contract since the wrapper name (TestRequest) of message TestRequest does not match the default value (Test)
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Test", ReplyAction:="*")>  _
        Function Test(ByVal request As FileStore.TestRequest) As FileStore.TestResponse
        
        ''' <summary>
        ''' This operation has no message contract, so the Single is the reply value itself, with no
        ''' body to unwrap.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetLatestProgrammerVersion", ReplyAction:="*")>  _
        Function GetLatestProgrammerVersion() As Single
        
        'CODEGEN: Generating message contract since the wrapper name (ScannerEnabledRequest) of message ScannerEnabledRequest does not match the default value (ScannerEnabled)
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ScannerEnabled", ReplyAction:="*")>  _
        Function ScannerEnabled(ByVal request As FileStore.ScannerEnabledRequest) As FileStore.ScannerEnabledResponse
        
        'CODEGEN: Generating message contract since the wrapper name (AuthenticateCustomerRequest) of message AuthenticateCustomerRequest does not match the default value (AuthenticateCustomer)
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/AuthenticateCustomer", ReplyAction:="*")>  _
        Function AuthenticateCustomer(ByVal request As FileStore.AuthenticateCustomerRequest) As FileStore.AuthenticateCustomerResponse
        
        ''' <summary>
        ''' This operation has no message contract, so the parameter name becomes the element name
        ''' in the message. Renaming BirthDate changes what the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ValidateBirthDate", ReplyAction:="*")>  _
        Function ValidateBirthDate(ByVal BirthDate As Date) As FileStore.BirthDateCheckReturn
        
        'CODEGEN: Generating message contract since the wrapper name (ValidateBirthDateEmailRequest) of message ValidateBirthDateEmailRequest does not match the default value (ValidateBirthDateEmail)
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ValidateBirthDateEmail", ReplyAction:="*")>  _
        Function ValidateBirthDateEmail(ByVal request As FileStore.ValidateBirthDateEmailRequest) As FileStore.ValidateBirthDateEmailResponse
        
        'CODEGEN: Generating message contract since the wrapper name (GetAvailableSoftwareRequest) of message GetAvailableSoftwareRequest does not match the default value (GetAvailableSoftware)
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAvailableSoftware", ReplyAction:="*")>  _
        Function GetAvailableSoftware(ByVal request As FileStore.GetAvailableSoftwareRequest) As FileStore.GetAvailableSoftwareResponse
        
        'CODEGEN: Generating message contract since the wrapper name (GetAvailableDocumentsRequest) of message GetAvailableDocumentsRequest does not match the default value (GetAvailableDocuments)
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetAvailableDocuments", ReplyAction:="*")>  _
        Function GetAvailableDocuments(ByVal request As FileStore.GetAvailableDocumentsRequest) As FileStore.GetAvailableDocumentsResponse
        
        'CODEGEN: Generating message contract since the wrapper name (GetFileByIdRequest) of message GetFileByIdRequest does not match the default value (GetFileById)
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/GetFileById", ReplyAction:="*")>  _
        Function GetFileById(ByVal request As FileStore.GetFileByIdRequest) As FileStore.GetFileByIdResponse
    End Interface
    
End Namespace
