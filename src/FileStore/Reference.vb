' Client-side types for a SOAP service: the client sends credentials and identifiers and gets back
' status codes, yes/no flags, lists of product/file items, a version number and a string result
' for a file id. Callers normally use the client class's simple overloads. Each overload copies
' its arguments into a fresh request body object, wraps it in a request message, calls the
' matching contract member through the channel, and returns the one result field of the response
' body. Request and response classes come in pairs, and each carries exactly one body object that
' serializes as the element named in its body-member attribute. Lists come back as arrays of a
' change-notifying item type, and status results as two data-contract enums.
Option Strict On
Option Explicit On


Namespace FileStore
    
    ''' <summary>
    ''' One entry of a software or document listing, filled in by deserialization from the response
    ''' XML and sent as the same contract. The Serializable marker also lets it pass through binary
    ''' formatters. INotifyPropertyChanged lets bound UI refresh whenever a setter actually stores a
    ''' new value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ProductListItem", [Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute()>  _
    Public Class ProductListItem
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements that the local contract does not know, so an item received from a
        ''' newer service can be sent back without losing them. It is excluded from binary
        ''' serialization because ExtensionDataObject is only meaningful to the data-contract
        ''' serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Backing field for a required member, so it is always present in the XML. An incoming
        ''' item that lacks it fails deserialization instead of defaulting to zero.
        ''' </summary>
        Private ProductIdField As Integer
        
        ''' <summary>
        ''' OptionalField lets binary deserialization of older payloads without this field succeed
        ''' and leave it Nothing. The same marker on the later string fields serves the same
        ''' purpose.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProductNameField As String
        
        ''' <summary>
        ''' Backing field for the second required member, the numeric file id that can be passed to
        ''' the client's file-by-id call.
        ''' </summary>
        Private FileIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileTypeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PathField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMessageField As String
        
        ''' <summary>
        ''' Hidden from property grids. The data-contract serializer reads and writes it directly
        ''' through IExtensibleDataObject, so callers normally never touch it.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Members without an Order are written before ordered ones and sorted alphabetically. The
        ''' resulting element order is ProductId, ProductName, FileId (2), FileType (3), FileName
        ''' (4), Path (5), ErrorMessage (6). Reordering the attributes changes the XML the service
        ''' receives.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ProductId() As Integer
            Get
                Return Me.ProductIdField
            End Get
            Set
                ' Value comparison: assigning the current number again raises no event. For
                ' example, setting 7 when the field holds 7 does nothing, and setting 8 stores it
                ' and notifies.
                If (Me.ProductIdField.Equals(value) <> true) Then
                    Me.ProductIdField = value
                    Me.RaisePropertyChanged("ProductId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false means a Nothing name is left out of the XML entirely, rather than
        ''' written as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ProductName() As String
            Get
                Return Me.ProductNameField
            End Get
            Set
                ' The string setters compare references, not text. Assigning the same instance or
                ' Nothing over Nothing is silent. A different instance with equal text, for
                ' example one built at run time, still counts as a change and raises
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.ProductNameField, value) <> true) Then
                    Me.ProductNameField = value
                    Me.RaisePropertyChanged("ProductName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places this after the two unordered members. Like ProductId, it is required, so
        ''' a missing element makes the whole item fail to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2, IsRequired:=true)>  _
        Public Property FileId() As Integer
            Get
                Return Me.FileIdField
            End Get
            Set
                If (Me.FileIdField.Equals(value) <> true) Then
                    Me.FileIdField = value
                    Me.RaisePropertyChanged("FileId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3, and a Nothing value is omitted from the XML. Change notification follows the
        ''' same reference rule as ProductName.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property FileType() As String
            Get
                Return Me.FileTypeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileTypeField, value) <> true) Then
                    Me.FileTypeField = value
                    Me.RaisePropertyChanged("FileType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property Path() As String
            Get
                Return Me.PathField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PathField, value) <> true) Then
                    Me.PathField = value
                    Me.RaisePropertyChanged("Path")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The last element, Order 6. Because it is omitted when Nothing, a received item whose
        ''' ErrorMessage is Nothing carried no error element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property ErrorMessage() As String
            Get
                Return Me.ErrorMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ErrorMessageField, value) <> true) Then
                    Me.ErrorMessageField = value
                    Me.RaisePropertyChanged("ErrorMessage")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter after a new value is stored, never when a setter makes no change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived type can notify for the same property names. RaiseEvent does
        ''' nothing when no handler is attached, so unbound items cost only the comparison.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract: the Body field becomes the top-level element of the SOAP body
    ''' under the name given in its attribute, here Test. This way the XML matches the service's
    ''' wrapper element while the body class carries the parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class TestRequest
        
        ''' <summary>
        ''' The element name and namespace here decide what the service sees. Renaming the field
        ''' does not change the XML, but changing Name does.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Test", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As TestRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the body as given, so passing Nothing produces a message with no body content.
        ''' </summary>
        Public Sub New(ByVal Body As TestRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class TestResponse
        
        ''' <summary>
        ''' The response body is read from the element named TestResponse. A reply that uses a
        ''' different element name leaves Body as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="TestResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As TestResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As TestResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ScannerEnabledRequest
        
        ''' <summary>
        ''' The request body element is named ScannerEnabled, and its one child is the Email member
        ''' of the body class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ScannerEnabled", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As ScannerEnabledRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ScannerEnabledRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Body of the scanner request: a data contract in the service namespace whose only member is
    ''' the email.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ScannerEnabledRequestBody
        
        ''' <summary>
        ''' Omitted from the XML when Nothing, so a call with no email sends an empty ScannerEnabled
        ''' element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Email As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Email As String)
            MyBase.New
            Me.Email = Email
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ScannerEnabledResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ScannerEnabledResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As ScannerEnabledResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ScannerEnabledResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AuthenticateCustomerRequest
        
        ''' <summary>
        ''' The body is serialized as the AuthenticateCustomer element, whose children are Email,
        ''' Password, VSCOMID and SoftwareId in member order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AuthenticateCustomer", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As AuthenticateCustomerRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AuthenticateCustomerRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class AuthenticateCustomerResponse
        
        ''' <summary>
        ''' The AuthenticateCustomerResponse element is read into the body, whose single field is
        ''' the status enum.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="AuthenticateCustomerResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As AuthenticateCustomerResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As AuthenticateCustomerResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ValidateBirthDateEmailRequest
        
        ''' <summary>
        ''' The body is serialized as ValidateBirthDateEmail, holding a date and an email.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ValidateBirthDateEmail", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As ValidateBirthDateEmailRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ValidateBirthDateEmailRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the two parameters of the birth-date-with-email check in the order BirthDate, Email.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ValidateBirthDateEmailRequestBody
        
        ''' <summary>
        ''' No EmitDefaultValue setting, so the date is always written. An unset field goes out as
        ''' Date.MinValue rather than being omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public BirthDate As Date
        
        ''' <summary>
        ''' Unlike the date, this is omitted when Nothing, so the service may receive only a
        ''' BirthDate element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Email As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal BirthDate As Date, ByVal Email As String)
            MyBase.New
            Me.BirthDate = BirthDate
            Me.Email = Email
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class ValidateBirthDateEmailResponse
        
        ''' <summary>
        ''' The response body is read from ValidateBirthDateEmailResponse, and its one field is the
        ''' two-valued check result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ValidateBirthDateEmailResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As ValidateBirthDateEmailResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As ValidateBirthDateEmailResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetAvailableSoftwareResponse
        
        ''' <summary>
        ''' The software listing reply is read from the GetAvailableSoftwareResponse element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAvailableSoftwareResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetAvailableSoftwareResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAvailableSoftwareResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps the software listing returned by the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetAvailableSoftwareResponseBody
        
        ''' <summary>
        ''' An array with EmitDefaultValue false. If the reply has no result element, the field
        ''' stays Nothing. Callers of the listing overload can therefore see Nothing as well as an
        ''' empty array and should check for both.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAvailableSoftwareResult() As ProductListItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAvailableSoftwareResult() As ProductListItem)
            MyBase.New
            Me.GetAvailableSoftwareResult = GetAvailableSoftwareResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetAvailableDocumentsRequest
        
        ''' <summary>
        ''' The body element is GetAvailableDocuments, and it carries the same six string members as
        ''' the software request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAvailableDocuments", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetAvailableDocumentsRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAvailableDocumentsRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetAvailableDocumentsResponse
        
        ''' <summary>
        ''' The document listing reply is read from GetAvailableDocumentsResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAvailableDocumentsResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetAvailableDocumentsResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAvailableDocumentsResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetAvailableDocumentsResponseBody
        
        ''' <summary>
        ''' Same shape and Nothing-when-absent rule as the software result. Each entry is a
        ''' ProductListItem, so documents and software share one item type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetAvailableDocumentsResult() As ProductListItem
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetAvailableDocumentsResult() As ProductListItem)
            MyBase.New
            Me.GetAvailableDocumentsResult = GetAvailableDocumentsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetFileByIdRequest
        
        ''' <summary>
        ''' The body element is GetFileById, carrying the credentials, a numeric file id and the two
        ''' identifiers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFileById", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetFileByIdRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFileByIdRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body for the file request. Its single result is a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetFileByIdResponseBody
        
        ''' <summary>
        ''' Omitted when Nothing, so an absent result element reaches the caller as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetFileByIdResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetFileByIdResult As String)
            MyBase.New
            Me.GetFileByIdResult = GetFileByIdResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CANM8FileStoreSoapClient
        Inherits System.ServiceModel.ClientBase(Of FileStore.CANM8FileStoreSoap)
        Implements FileStore.CANM8FileStoreSoap
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration. ClientBase
        ''' throws if that configuration has no matching endpoint, or has several without a name
        ''' being given.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, for when more than one endpoint
        ''' serves this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the configured binding and behaviours of the named endpoint but sends to the given
        ''' address instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code with the given binding and address, without reading
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Contract-level member: sends the prepared message as-is over the channel that ClientBase
        ''' creates and opens on first use. The simple overload below reaches it through an
        ''' interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Test(ByVal request As FileStore.TestRequest) As FileStore.TestResponse Implements FileStore.CANM8FileStoreSoap.Test
            Return MyBase.Channel.Test(request)
        End Function
        
        ''' <summary>
        ''' Sends a request whose body has no members, so the service receives an empty Test
        ''' element. The method then returns the string result of the reply.
        ''' </summary>
        Public Function Test() As String
            Dim inValue As FileStore.TestRequest = New FileStore.TestRequest()
            inValue.Body = New FileStore.TestRequestBody()
            ' The cast dispatches to the interface implementation above, which performs the actual
            ' channel call. Every simple overload in this class uses the same pattern.
            Dim retVal As FileStore.TestResponse = CType(Me,FileStore.CANM8FileStoreSoap).Test(inValue)
            ' Reads the one result field. A reply whose body element was missing leaves Body as
            ' Nothing, and this line then throws NullReferenceException.
            Return retVal.Body.TestResult
        End Function
        
        ''' <summary>
        ''' No message contract here. The operation has no parameters, and the Single return is
        ''' serialized by the default operation formatter and passed straight through.
        ''' </summary>
        Public Function GetLatestProgrammerVersion() As Single Implements FileStore.CANM8FileStoreSoap.GetLatestProgrammerVersion
            Return MyBase.Channel.GetLatestProgrammerVersion
        End Function
        
        ''' <summary>
        ''' The contract member for ScannerEnabled is implemented under a longer public name. The
        ''' string overload reaches it through the interface cast, not by this name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FileStore_CANM8FileStoreSoap_ScannerEnabled(ByVal request As FileStore.ScannerEnabledRequest) As FileStore.ScannerEnabledResponse Implements FileStore.CANM8FileStoreSoap.ScannerEnabled
            Return MyBase.Channel.ScannerEnabled(request)
        End Function
        
        ''' <summary>
        ''' Copies the email into a new body and returns the Boolean result. A reply that omits the
        ''' result element yields False, the Boolean default.
        ''' </summary>
        Public Function ScannerEnabled(ByVal Email As String) As Boolean
            Dim inValue As FileStore.ScannerEnabledRequest = New FileStore.ScannerEnabledRequest()
            inValue.Body = New FileStore.ScannerEnabledRequestBody()
            inValue.Body.Email = Email
            Dim retVal As FileStore.ScannerEnabledResponse = CType(Me,FileStore.CANM8FileStoreSoap).ScannerEnabled(inValue)
            Return retVal.Body.ScannerEnabledResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function AuthenticateCustomer(ByVal request As FileStore.AuthenticateCustomerRequest) As FileStore.AuthenticateCustomerResponse Implements FileStore.CANM8FileStoreSoap.AuthenticateCustomer
            Return MyBase.Channel.AuthenticateCustomer(request)
        End Function
        
        ''' <summary>
        ''' Copies the four strings into the body in the order they are serialized, then returns the
        ''' status enum from the response. Any of them left as Nothing is simply omitted from the
        ''' request XML.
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
        ''' Like the version call, this has no message contract. The date is sent as the operation
        ''' parameter, and the enum comes back directly from the channel.
        ''' </summary>
        Public Function ValidateBirthDate(ByVal BirthDate As Date) As FileStore.BirthDateCheckReturn Implements FileStore.CANM8FileStoreSoap.ValidateBirthDate
            Return MyBase.Channel.ValidateBirthDate(BirthDate)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ValidateBirthDateEmail(ByVal request As FileStore.ValidateBirthDateEmailRequest) As FileStore.ValidateBirthDateEmailResponse Implements FileStore.CANM8FileStoreSoap.ValidateBirthDateEmail
            Return MyBase.Channel.ValidateBirthDateEmail(request)
        End Function
        
        ''' <summary>
        ''' Builds the two-member body and returns the check result. Because BirthDate is always
        ''' emitted, the date argument is always on the wire even when it is Date.MinValue.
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
        ''' Fills all six body members from the arguments and returns the item array. The array may
        ''' be Nothing when the service sends no listing element.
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
        ''' Same flow and arguments as the software listing, but against the documents operation and
        ''' its own request and response types.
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
        ''' Sends the credentials, identifiers and numeric file id, and returns the string result of
        ''' the reply.
        ''' </summary>
        Public Function GetFileById(ByVal Email As String, ByVal Password As String, ByVal FileId As Integer, ByVal VSCOMID As String, ByVal SoftwareId As String) As String
            Dim inValue As FileStore.GetFileByIdRequest = New FileStore.GetFileByIdRequest()
            inValue.Body = New FileStore.GetFileByIdRequestBody()
            inValue.Body.Email = Email
            inValue.Body.Password = Password
            ' FileId is an Integer member without EmitDefaultValue false, so a zero id is still
            ' written to the request.
            inValue.Body.FileId = FileId
            inValue.Body.VSCOMID = VSCOMID
            inValue.Body.SoftwareId = SoftwareId
            Dim retVal As FileStore.GetFileByIdResponse = CType(Me,FileStore.CANM8FileStoreSoap).GetFileById(inValue)
            Return retVal.Body.GetFileByIdResult
        End Function
    End Class
    
    ''' <summary>
    ''' Status returned by the customer check. Data-contract enums travel as member names, for
    ''' example SoftwareMoved, not as numbers. A name the client does not list makes deserialization
    ''' of the reply fail.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="AuthenticateCustomerReturn", [Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    Public Enum AuthenticateCustomerReturn As Integer
        
        ''' <summary>
        ''' Only members marked EnumMember can be sent or received. The integer values matter only
        ''' inside this process.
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
    
    ''' <summary>
    ''' Two-valued result of both birth-date checks, serialized by member name: InDate or OutOfDate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BirthDateCheckReturn", [Namespace]:="http://tempuri.org/")>  _
    Public Enum BirthDateCheckReturn As Integer
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        InDate = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OutOfDate = 1
    End Enum
    
    ''' <summary>
    ''' Operation contract behind ClientBase. ConfigurationName is the contract name that endpoint
    ''' elements in configuration must use to bind to this interface.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FileStore.CANM8FileStoreSoap"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface CANM8FileStoreSoap
        
        'CODEGEN: Generating message contract since the wrapper name (TestRequest) of message TestRequest does not match the default value (Test)
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Test", ReplyAction:="*")>  _
        Function Test(ByVal request As FileStore.TestRequest) As FileStore.TestResponse
        
        ''' <summary>
        ''' Action is the SOAP action header sent with each call. ReplyAction "*" makes the client
        ''' accept a reply carrying any action value.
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
        ''' A plain parameter and return value. WCF wraps them in request and response elements
        ''' named after the operation, with no separate body classes.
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
    
    ''' <summary>
    ''' An empty body. The Test operation takes no arguments, so its request element has no
    ''' children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TestRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class TestResponseBody
        
        ''' <summary>
        ''' Omitted from the reply XML when Nothing, in which case the client's Test overload
        ''' returns Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public TestResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal TestResult As String)
            MyBase.New
            Me.TestResult = TestResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ScannerEnabledResponseBody
        
        ''' <summary>
        ''' Always written, even when False, because EmitDefaultValue is left at its default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public ScannerEnabledResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ScannerEnabledResult As Boolean)
            MyBase.New
            Me.ScannerEnabledResult = ScannerEnabledResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AuthenticateCustomerRequestBody
        
        ''' <summary>
        ''' Four credential fields. Each is dropped from the XML when Nothing, so the service must
        ''' cope with any of them being absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public VSCOMID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public SoftwareId As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Email As String, ByVal Password As String, ByVal VSCOMID As String, ByVal SoftwareId As String)
            MyBase.New
            Me.Email = Email
            Me.Password = Password
            Me.VSCOMID = VSCOMID
            Me.SoftwareId = SoftwareId
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class AuthenticateCustomerResponseBody
        
        ''' <summary>
        ''' The status enum is always emitted. A reply that omits it deserializes as Valid, the
        ''' enum's zero member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public AuthenticateCustomerResult As FileStore.AuthenticateCustomerReturn
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AuthenticateCustomerResult As FileStore.AuthenticateCustomerReturn)
            MyBase.New
            Me.AuthenticateCustomerResult = AuthenticateCustomerResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ValidateBirthDateEmailResponseBody
        
        ''' <summary>
        ''' Always emitted. A missing element leaves the default InDate, the zero member.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public ValidateBirthDateEmailResult As FileStore.BirthDateCheckReturn
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ValidateBirthDateEmailResult As FileStore.BirthDateCheckReturn)
            MyBase.New
            Me.ValidateBirthDateEmailResult = ValidateBirthDateEmailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The body element is GetAvailableSoftware, declared here like the other request wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetAvailableSoftwareRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAvailableSoftware", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetAvailableSoftwareRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetAvailableSoftwareRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetAvailableSoftwareRequestBody
        
        ''' <summary>
        ''' Six members in the fixed order Email, Password, SoftwareCode, HardwareCode, VSCOMID,
        ''' SoftwareId, each omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public SoftwareCode As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public HardwareCode As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public VSCOMID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public SoftwareId As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Email As String, ByVal Password As String, ByVal SoftwareCode As String, ByVal HardwareCode As String, ByVal VSCOMID As String, ByVal SoftwareId As String)
            MyBase.New
            Me.Email = Email
            Me.Password = Password
            Me.SoftwareCode = SoftwareCode
            Me.HardwareCode = HardwareCode
            Me.VSCOMID = VSCOMID
            Me.SoftwareId = SoftwareId
        End Sub
    End Class
    
    ''' <summary>
    ''' Identical in members and order to the software request body, but serialized as a separate
    ''' type under the documents operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetAvailableDocumentsRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Password As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public SoftwareCode As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public HardwareCode As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public VSCOMID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public SoftwareId As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Email As String, ByVal Password As String, ByVal SoftwareCode As String, ByVal HardwareCode As String, ByVal VSCOMID As String, ByVal SoftwareId As String)
            MyBase.New
            Me.Email = Email
            Me.Password = Password
            Me.SoftwareCode = SoftwareCode
            Me.HardwareCode = HardwareCode
            Me.VSCOMID = VSCOMID
            Me.SoftwareId = SoftwareId
        End Sub
    End Class
    
    ''' <summary>
    ''' Body for the file request. The Integer id sits between the password and the two string
    ''' identifiers in member order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetFileByIdRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Email As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Password As String
        
        ''' <summary>
        ''' The only request member written even at its default value, so the id 0 is sent as an
        ''' element containing 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public FileId As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public VSCOMID As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public SoftwareId As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Email As String, ByVal Password As String, ByVal FileId As Integer, ByVal VSCOMID As String, ByVal SoftwareId As String)
            MyBase.New
            Me.Email = Email
            Me.Password = Password
            Me.FileId = FileId
            Me.VSCOMID = VSCOMID
            Me.SoftwareId = SoftwareId
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for the file request. Its body is read from the GetFileByIdResponse
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class GetFileByIdResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFileByIdResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As GetFileByIdResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As GetFileByIdResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
End Namespace
