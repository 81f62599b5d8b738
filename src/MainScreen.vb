''' <summary>
''' Lets a user list the store's software and documents for an email and password, then download the
''' chosen one into the temp folder. The list click fetches both lists, together with this machine's
''' hardware ID, into lstFiles as ProductListItem objects. The download click reads FileId and
''' FileName back from the selected item. Both handlers put any failure on lblStatus instead of
''' letting it escape.
''' </summary>
Public Class MainScreen

    ' Mono's HttpWebRequest goes on in the thread's SynchronizationContext: with WinForms' own one
    ' installed, a service call from a click handler now and then waits on itself until it times out.
    Shared Sub New()
        System.Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

    Private Sub btnList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnList.Click
        ' The list is cleared before the try, so a failed call leaves it empty rather than stale.
        lstFiles.Items.Clear()
        Try
            Dim FileStoreClient As New FileStore.CANM8FileStoreSoapClient
            Dim HardwareCode As String = cHardware.GetUniqueID()
            Dim VSCOMID As String = clsFileStore.GetDummyVSCOMID()
            AddItems(FileStoreClient.GetAvailableSoftware(txtEmail.Text, txtPassword.Text, String.Empty, HardwareCode, VSCOMID, String.Empty))
            AddItems(FileStoreClient.GetAvailableDocuments(txtEmail.Text, txtPassword.Text, String.Empty, HardwareCode, VSCOMID, String.Empty))
            lblStatus.Text = lstFiles.Items.Count & " files offered"
        Catch ex As Exception
            lblStatus.Text = ex.Message
        End Try
    End Sub

    Private Sub AddItems(ByVal Items() As FileStore.ProductListItem)
        ' Skipping Nothing keeps AddRange from throwing when a call returns no array.
        If Items IsNot Nothing Then lstFiles.Items.AddRange(Items)
    End Sub

    Private Sub btnDownload_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDownload.Click
        Dim Item As FileStore.ProductListItem = CType(lstFiles.SelectedItem, FileStore.ProductListItem)
        If Item Is Nothing Then Return
        Try
            Dim Data As String = clsFileStore.GetFile(txtEmail.Text, txtPassword.Text, Item.FileId, clsFileStore.GetDummyVSCOMID(), String.Empty)
            ' An empty answer means the store had no file for that FileId, and it is reported
            ' rather than saved.
            If Data.Length = 0 Then
                lblStatus.Text = "Nothing came for " & Item.ProductName
            Else
                Dim FileName As String = IO.Path.Combine(IO.Path.GetTempPath(), Item.FileName)
                clsFileStore.SaveToFile(Data, FileName)
                lblStatus.Text = "Saved " & FileName
            End If
        Catch ex As Exception
            lblStatus.Text = ex.Message
        End Try
    End Sub
End Class
