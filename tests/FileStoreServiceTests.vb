' Runs the program's service calls against the stand-in service, started here on a folder of its own:
' software/Big.bin (over 64 KB) is FileId 1 and documents/Manual.txt is FileId 2.
Public Class StoreFolder
    Implements IDisposable

    ''' <summary>
    ''' A random name under the temp folder keeps this run's files apart; Dispose deletes the folder
    ''' with everything in it.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' The bound is inclusive, so this holds 200001 bytes, which Base64 turns into 266668
    ''' characters before encryption.
    ''' </summary>
    Public ReadOnly Big(200000) As Byte
    Private ReadOnly Host As ServiceModel.ServiceHost

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, "software"))
        Directory.CreateDirectory(Path.Combine(Folder, "documents"))
        Call New Random(7).NextBytes(Big)
        File.WriteAllBytes(Path.Combine(Folder, "software", "Big.bin"), Big)
        File.WriteAllText(Path.Combine(Folder, "documents", "Manual.txt"), "Read me first.")
        File.WriteAllText(Path.Combine(Folder, "version.txt"), "3.25")
        ' Start serves at the client endpoint's own address, so each CANM8FileStoreSoapClient made
        ' with defaults in these tests reaches this folder.
        Host = FileStoreService.Start(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Host.Close()
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' xUnit makes one StoreFolder for the whole class and disposes of it after the last test, so the
''' tests share one folder and one host.
''' </summary>
Public Class FileStoreServiceTests
    Implements IClassFixture(Of StoreFolder)

    Private ReadOnly Store As StoreFolder

    Public Sub New(ByVal Store As StoreFolder)
        Me.Store = Store
    End Sub

    <Fact>
    Public Sub MainScreenListsTheStoreAndSavesTheChosenFile()
        Using Screen As New MainScreen()
            Screen.Show()
            Screen.txtEmail.Text = "customer@example.com"
            Screen.txtPassword.Text = "secret"
            Screen.btnList.PerformClick()
            Assert.Equal(New String() {"Big", "Manual"}, Screen.lstFiles.Items.Cast(Of FileStore.ProductListItem).Select(Function(i) i.ProductName))
            Dim Listed As String = Screen.lblStatus.Text
            ' Nothing is selected yet, so the handler returns at once and the status still shows
            ' the count.
            Screen.btnDownload.PerformClick()
            Assert.Equal(Listed, Screen.lblStatus.Text)
            Screen.lstFiles.SelectedIndex = 1
            Screen.btnDownload.PerformClick()
            ' The screen saves under the temp folder by the item's FileName, which the service
            ' sets to the bare file name.
            Dim Saved As String = Path.Combine(Path.GetTempPath(), "Manual.txt")
            Assert.Equal("Saved " & Saved, Screen.lblStatus.Text)
            Assert.Equal("Read me first.", File.ReadAllText(Saved))
            ' Items.Add returns the new index, which selects an item whose FileId 99 is past the
            ' store's two files, so the service sends an empty string.
            Screen.lstFiles.SelectedIndex = Screen.lstFiles.Items.Add(New FileStore.ProductListItem With {.FileId = 99, .ProductName = "Gone"})
            Screen.btnDownload.PerformClick()
            Assert.Equal("Nothing came for Gone", Screen.lblStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GetFileSavesTheStoresBytesAndUnknownIdGivesNothing()
        Dim Saved As String = Path.GetTempFileName()
        ' FileId 1 is Big.bin; SaveToFile decodes the returned Base64 back to the random bytes.
        clsFileStore.SaveToFile(clsFileStore.GetFile("customer@example.com", "secret", 1, clsFileStore.GetDummyVSCOMID(), String.Empty), Saved)
        Assert.Equal(Store.Big, File.ReadAllBytes(Saved))
        File.Delete(Saved)
        Assert.Equal("", clsFileStore.GetFile("customer@example.com", "secret", 99, clsFileStore.GetDummyVSCOMID(), String.Empty))
    End Sub

    <Fact>
    Public Sub TestAndVersionAnswerFromTheFolder()
        Dim Client As New FileStore.CANM8FileStoreSoapClient()
        ' Files counts software and documents together, giving 2.
        Assert.Equal("Serving 2 files", Client.Test())
        Assert.Equal(3.25F, Client.GetLatestProgrammerVersion())
    End Sub

    <Fact>
    Public Sub LicenceAndExpiryChecksAreRefused()
        Dim Client As New FileStore.CANM8FileStoreSoapClient()
        Assert.Equal(FileStore.AuthenticateCustomerReturn.InValid, Client.AuthenticateCustomer("customer@example.com", "secret", clsFileStore.GetDummyVSCOMID(), String.Empty))
        Assert.False(Client.ScannerEnabled("customer@example.com"))
        Assert.Equal(FileStore.BirthDateCheckReturn.OutOfDate, Client.ValidateBirthDate(Date.Today))
        Assert.Equal(FileStore.BirthDateCheckReturn.OutOfDate, Client.ValidateBirthDateEmail(Date.Today, "customer@example.com"))
    End Sub
End Class
