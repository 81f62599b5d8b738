' A stand-in for the file store service, which can't be had here. It hosts the project's own
' contract, FileStore.CANM8FileStoreSoap, at the address of the client endpoint in src/App.config,
' and serves a folder: the files of its software/ and documents/ as the two lists, and its
' version.txt as the latest programmer version. Its licence and expiry answers always refuse, and
' it judges no Email or Password.
Public Class FileStoreService
    Implements FileStore.CANM8FileStoreSoap

    ' The key that clsFileStore.GetFile decrypts with.
    Public Const FileEncryptionKey As String = "<FILE_ENCRYPTION_KEY>"
    Private Shared Folder As String

    Public Shared Sub Main(ByVal args() As String)
        Start(args(0))
        Console.WriteLine("Serving " & args(0) & "; Ctrl+C stops.")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Shared Function Start(ByVal Folder As String) As ServiceHost
        FileStoreService.Folder = Folder
        Dim Endpoint As Description.ServiceEndpoint = New FileStore.CANM8FileStoreSoapClient().Endpoint
        Dim Host As New ServiceHost(GetType(FileStoreService))
        Host.AddServiceEndpoint(GetType(FileStore.CANM8FileStoreSoap), Endpoint.Binding, Endpoint.Address.Uri)
        Host.Open()
        Return Host
    End Function

    ' The files of software/ then documents/, each in name order; a file's FileId is its place here.
    Private Shared Function Files() As String()
        Dim Result As New List(Of String)
        For Each Kind As String In New String() {"software", "documents"}
            Dim Names() As String = Directory.GetFiles(Path.Combine(Folder, Kind))
            Array.Sort(Names, StringComparer.Ordinal)
            Result.AddRange(Names)
        Next
        Return Result.ToArray()
    End Function

    Private Shared Function Items(ByVal Kind As String) As FileStore.ProductListItem()
        Dim All() As String = Files()
        Dim Result As New List(Of FileStore.ProductListItem)
        For FileId As Integer = 1 To All.Length
            Dim FileName As String = All(FileId - 1)
            If Path.GetFileName(Path.GetDirectoryName(FileName)) = Kind Then
                Result.Add(New FileStore.ProductListItem With {.FileId = FileId, .ProductId = FileId,
                    .ProductName = Path.GetFileNameWithoutExtension(FileName), .FileType = Path.GetExtension(FileName).TrimStart("."c),
                    .FileName = Path.GetFileName(FileName), .Path = Kind})
            End If
        Next
        Return Result.ToArray()
    End Function

    Public Function Test(ByVal request As FileStore.TestRequest) As FileStore.TestResponse Implements FileStore.CANM8FileStoreSoap.Test
        Return New FileStore.TestResponse(New FileStore.TestResponseBody("Serving " & Files().Length & " files"))
    End Function

    Public Function GetLatestProgrammerVersion() As Single Implements FileStore.CANM8FileStoreSoap.GetLatestProgrammerVersion
        Return Single.Parse(File.ReadAllText(Path.Combine(Folder, "version.txt")), Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Function ScannerEnabled(ByVal request As FileStore.ScannerEnabledRequest) As FileStore.ScannerEnabledResponse Implements FileStore.CANM8FileStoreSoap.ScannerEnabled
        Return New FileStore.ScannerEnabledResponse(New FileStore.ScannerEnabledResponseBody(False))
    End Function

    Public Function AuthenticateCustomer(ByVal request As FileStore.AuthenticateCustomerRequest) As FileStore.AuthenticateCustomerResponse Implements FileStore.CANM8FileStoreSoap.AuthenticateCustomer
        Return New FileStore.AuthenticateCustomerResponse(New FileStore.AuthenticateCustomerResponseBody(FileStore.AuthenticateCustomerReturn.InValid))
    End Function

    Public Function ValidateBirthDate(ByVal BirthDate As Date) As FileStore.BirthDateCheckReturn Implements FileStore.CANM8FileStoreSoap.ValidateBirthDate
        Return FileStore.BirthDateCheckReturn.OutOfDate
    End Function

    Public Function ValidateBirthDateEmail(ByVal request As FileStore.ValidateBirthDateEmailRequest) As FileStore.ValidateBirthDateEmailResponse Implements FileStore.CANM8FileStoreSoap.ValidateBirthDateEmail
        Return New FileStore.ValidateBirthDateEmailResponse(New FileStore.ValidateBirthDateEmailResponseBody(FileStore.BirthDateCheckReturn.OutOfDate))
    End Function

    Public Function GetAvailableSoftware(ByVal request As FileStore.GetAvailableSoftwareRequest) As FileStore.GetAvailableSoftwareResponse Implements FileStore.CANM8FileStoreSoap.GetAvailableSoftware
        Return New FileStore.GetAvailableSoftwareResponse(New FileStore.GetAvailableSoftwareResponseBody(Items("software")))
    End Function

    Public Function GetAvailableDocuments(ByVal request As FileStore.GetAvailableDocumentsRequest) As FileStore.GetAvailableDocumentsResponse Implements FileStore.CANM8FileStoreSoap.GetAvailableDocuments
        Return New FileStore.GetAvailableDocumentsResponse(New FileStore.GetAvailableDocumentsResponseBody(Items("documents")))
    End Function

    ' The file Base64-encoded, then encrypted as clsFileStore.GetFile decrypts it; an unknown FileId gets "".
    Public Function GetFileById(ByVal request As FileStore.GetFileByIdRequest) As FileStore.GetFileByIdResponse Implements FileStore.CANM8FileStoreSoap.GetFileById
        Dim All() As String = Files()
        Dim FileId As Integer = request.Body.FileId
        Dim Result As String = String.Empty
        If FileId >= 1 AndAlso FileId <= All.Length Then
            Result = clsFileStore.Encrypt(Convert.ToBase64String(File.ReadAllBytes(All(FileId - 1))), FileEncryptionKey)
        End If
        Return New FileStore.GetFileByIdResponse(New FileStore.GetFileByIdResponseBody(Result))
    End Function
End Class
