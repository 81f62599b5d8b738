Option Strict On
Option Explicit On


Namespace FileStore
    
    ''' <summary>
    ''' One entry in the software and document lists. The contract name and namespace must match the
    ''' service's type, or the entries fail to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ProductListItem", [Namespace]:="http://tempuri.org/"),  _
     System.SerializableAttribute()>  _
    Public Class ProductListItem
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept out of runtime serialization; only the DataContract serializer carries the
        ''' extension data.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private ProductIdField As Integer
        
        ''' <summary>
        ''' OptionalField lets runtime deserialization accept data written without this field.
        ''' ProductId and FileId lack the attribute, so those fields must be present.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProductNameField As String
        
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
        ''' Holds elements this contract does not know, so an item received and sent back carries
        ''' them along unchanged. It is hidden from property grids.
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
        ''' IsRequired makes deserialization throw when the ProductId element is absent, rather than
        ''' quietly leaving 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ProductId() As Integer
            Get
                Return Me.ProductIdField
            End Get
            Set
                ' Integer.Equals compares values, so setting the same id again raises no event.
                If (Me.ProductIdField.Equals(value) <> true) Then
                    Me.ProductIdField = value
                    Me.RaisePropertyChanged("ProductId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing name is left out of the message. A reply without
        ''' the element leaves the property Nothing, so readers must expect Nothing as well as an
        ''' empty string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ProductName() As String
            Get
                Return Me.ProductNameField
            End Get
            Set
                ' ReferenceEquals compares instances, not text. Assigning an equal string held in
                ' a different instance still raises PropertyChanged, while assigning Nothing over
                ' Nothing raises nothing.
                If (Object.ReferenceEquals(Me.ProductNameField, value) <> true) Then
                    Me.ProductNameField = value
                    Me.RaisePropertyChanged("ProductName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Members without an Order are written first, alphabetically, and then the rest follow by
        ''' Order. The wire order is therefore ProductId, ProductName, FileId, FileType, FileName,
        ''' Path, ErrorMessage. Changing any Order or name moves elements and breaks reading the
        ''' service's replies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2, IsRequired:=true)>  _
        Public Property FileId() As Integer
            Get
                Return Me.FileIdField
            End Get
            Set
                ' Same value rule as ProductId: an unchanged FileId raises no event.
                If (Me.FileIdField.Equals(value) <> true) Then
                    Me.FileIdField = value
                    Me.RaisePropertyChanged("FileId")
                End If
            End Set
        End Property
        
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
        ''' Raised synchronously on the thread that calls the setter. With no handlers attached,
        ''' RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed must match the property name exactly, or bound listeners will not
        ''' refresh that property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped false places the Body element directly in the SOAP body. Its Name is therefore the
    ''' operation element the service expects, and renaming it breaks dispatch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class TestRequest
        
        ''' <summary>
        ''' Order 0 on the sole body member; adding a second member requires distinct orders.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Test", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As TestRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
        ''' The element name must equal the service's reply element, or the reply body is not
        ''' matched and Body stays Nothing.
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
        ''' Must match the service's ScannerEnabled operation element exactly, including the
        ''' namespace.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ScannerEnabledRequestBody
        
        ''' <summary>
        ''' A Nothing Email is left out of the request entirely instead of being sent empty.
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
        ''' Must match the AuthenticateCustomer operation element exactly.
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
        ''' The reply is matched by this element name; a mismatch leaves Body Nothing.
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
        ''' Must match the ValidateBirthDateEmail operation element exactly.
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
    ''' The contract name defaults to the class name, so renaming the class changes the element name
    ''' on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ValidateBirthDateEmailRequestBody
        
        ''' <summary>
        ''' BirthDate has no EmitDefaultValue false, so it is always sent. An unset value goes out
        ''' as Date.MinValue, 1 January of year 1, rather than being omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public BirthDate As Date
        
        ''' <summary>
        ''' A Nothing Email is dropped from the message instead of being sent empty.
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
        ''' The reply is matched by this element name and namespace.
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
        ''' The reply is matched by this element name; a mismatch leaves Body Nothing and the list
        ''' unread.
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
    ''' The contract name defaults to the class name; renaming the class breaks reading the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetAvailableSoftwareResponseBody
        
        ''' <summary>
        ''' A reply without this element leaves the array Nothing, not empty. Callers must check for
        ''' Nothing as well as a length of 0 before looping.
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
        ''' Must match the GetAvailableDocuments operation element exactly.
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
        ''' The reply is matched by this element name; a mismatch leaves Body Nothing.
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
    
    ''' <summary>
    ''' The contract name defaults to the class name; renaming the class breaks reading the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetAvailableDocumentsResponseBody
        
        ''' <summary>
        ''' As with the software list, this is Nothing when the element is absent and an empty array
        ''' only when the service sends an empty list.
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
        ''' Must match the GetFileById operation element exactly.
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
    ''' The contract name defaults to the class name; renaming the class breaks reading the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class GetFileByIdResponseBody
        
        ''' <summary>
        ''' The file content arrives as one String. It is Nothing when the reply has no result
        ''' element, and an empty string only when the service sends one.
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
End Namespace
