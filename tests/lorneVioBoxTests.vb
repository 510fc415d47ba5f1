Public Class lorneVioBoxTests

    <Fact>
    Public Sub NewBoxShowsLogoAndDesignerTexts()
        Using box As New lorneVioBox()
            Assert.NotNull(box.Picture1.BackgroundImage)
            Assert.Equal("Application name", box.lblTitle.Text)
            Assert.Equal("Version 1.00", box.lblVersion.Text)
            Assert.Equal("WWW", box.lblWWW.Text)
        End Using
    End Sub

End Class
