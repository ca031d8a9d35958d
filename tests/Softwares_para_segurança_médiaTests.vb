''' <summary>
''' Builds the form and checks its title, that its resources contain an icon, and that its only
''' control is a WebBrowser filling the window.
''' </summary>
Public Class Softwares_para_segurança_médiaTests

    <Fact>
    Public Sub OpensTheArticleWindowWithItsIconAndAFullBrowser()
        Using form As New Softwares_para_segurança_média()
            Assert.Equal("Softwares para segurança média", form.Text)
            Assert.NotNull(New ComponentResourceManager(form.GetType()).GetObject("$this.Icon"))
            ' Assert.Single fails if the form has zero or several top-level controls, so adding
            ' any control breaks this test.
            Dim browser = Assert.IsType(Of WebBrowser)(Assert.Single(form.Controls))
            Assert.Equal(DockStyle.Fill, browser.Dock)
        End Using
    End Sub

End Class
