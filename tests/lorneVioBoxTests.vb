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

    <Fact>
    Public Sub OkHidesBoxInShownForm()
        Using form As New Form(), box As New lorneVioBox()
            form.Controls.Add(box)
            form.Show()
            box.cmdOK.PerformClick()
            Assert.False(box.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TimerHidesShownBoxOnceThenStops()
        Using form As New Form(), box As New lorneVioBox()
            form.Controls.Add(box)
            form.Show()
            Assert.True(PumpUntil(Function() Not box.Visible))
            Assert.False(box.Timer1.Enabled)
        End Using
    End Sub

    ' Pumps window messages until the condition holds or ten seconds pass.
    Private Shared Function PumpUntil(condition As Func(Of Boolean)) As Boolean
        Dim limit As Date = Date.Now.AddSeconds(10)
        Do Until condition()
            If Date.Now > limit Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

End Class
