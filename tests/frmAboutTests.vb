''' <summary>
''' Checks that the About dialog shows its caption, labels, 32 by 32 logo and Close menu, and that
''' clicking Close disposes the shown dialog.
''' </summary>
Public Class frmAboutTests

    <Fact>
    Public Sub OpensWithLogoTextsAndMenu()
        Using form As New PocketScreen.frmAbout
            Assert.Equal("About", form.Text)
            Assert.Equal("PocketScreen 1.3", form.Controls("lblAppName1").Text)
            Assert.Equal("For PocketPC", form.Controls("lblAppPPC").Text)
            Assert.Equal("For Windows Mobile 5 or higher", form.Controls("lblAppname2").Text)
            Assert.Equal("by J. Doe", form.Controls("lblAuthor").Text)
            Assert.Equal("author@mail.example", form.Controls("lblEmail").Text)
            ' Controls are found by name among the form's top-level controls only.
            Dim logo As PictureBox = form.Controls("picLogo")
            Assert.Equal(New System.Drawing.Size(32, 32), logo.Image.Size)
            Assert.Equal("Close", form.Menu.MenuItems(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub MenuCloseClosesTheDialog()
        ' No Using block, because a modeless form shown with Show is disposed when it closes.
        Dim form As New PocketScreen.frmAbout
        form.Show()
        Assert.True(form.Visible)
        form.Menu.MenuItems(0).PerformClick()
        ' Being disposed proves the click handler closed the form.
        Assert.True(form.IsDisposed)
    End Sub
End Class
