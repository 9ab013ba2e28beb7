Imports Matab_Managment

<Collection("forms")>
Public Class SmsPanelTests

    <Fact>
    Public Sub StartWithoutConnectionDisablesSendPageAndOffersRecheck()
        Using panel As New smspanel()
            panel.Show()
            Application.DoEvents()
            Assert.False(panel.RadPageView1.Enabled)
            Assert.Equal("          بررسی مجدد اتصال", panel.RadButtonElement2.Text)
            Assert.Equal("لطفا اتصال اینترنت خود را فعال نمائید", panel.RadDesktopAlert1.ContentText)
        End Using
    End Sub

End Class
