Public Class MainScreenTests

    <Fact>
    Public Sub ListWithNoServiceShowsTheFailureAndStaysOpen()
        Using Screen As New MainScreen()
            Screen.Show()
            Screen.btnList.PerformClick()
            Assert.NotEqual("", Screen.lblStatus.Text)
            Assert.Empty(Screen.lstFiles.Items)
            Assert.True(Screen.Visible)
        End Using
    End Sub
End Class
