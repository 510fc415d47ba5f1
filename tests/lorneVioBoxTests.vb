''' <summary>
''' Checks lorneVioBox through its public controls: the designer texts and logo, hiding on OK and on
''' its timer, and opening the address from the logo and from the link. Tests that check visibility
''' put the box in a shown form, because a control inside a hidden parent always reports Visible as
''' False. Raise stands in for user clicks by calling protected On... methods through reflection.
''' PumpUntil waits for delayed effects by running the message loop. Browser tests change PATH and
''' environment variables and restore them in Finally blocks.
''' </summary>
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
            ' Without Show the box would already report Visible False, and the assertion below
            ' would pass without testing anything.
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
            ' The timer must also turn itself off, so that it hides the box only once.
            Assert.False(box.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LinkAndLogoClicksOpenAddressOnlyLinkIsMarkedVisited()
        Dim log As String = IO.Path.GetTempFileName()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        Dim stubs As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        ' The stubs folder goes first on PATH, so a program there with the launched name is found
        ' before any real one. IEXPLORE_LOG names the file that the test expects each launch to
        ' add one address line to.
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & oldPath)
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", log)
        Try
            Using box As New lorneVioBox()
                box.lblWWW.Text = "https://example.org/"
                Raise(box.Picture1, "OnClick", EventArgs.Empty)
                Assert.True(PumpUntil(Function() IO.File.ReadAllLines(log).Length = 1))
                ' The logo click opened the address but must leave LinkVisited False; only the
                ' link click sets it.
                Assert.False(box.lblWWW.LinkVisited)
                Raise(box.lblWWW, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(box.lblWWW.Links(0)))
                Assert.True(PumpUntil(Function() IO.File.ReadAllLines(log).Length = 2))
                Assert.Equal({"https://example.org/", "https://example.org/"}, IO.File.ReadAllLines(log))
                Assert.True(box.lblWWW.LinkVisited)
            End Using
        Finally
            ' Restoring PATH and clearing IEXPLORE_LOG stops later tests in this process from
            ' reaching the stubs.
            Environment.SetEnvironmentVariable("PATH", oldPath)
            Environment.SetEnvironmentVariable("IEXPLORE_LOG", Nothing)
            IO.File.Delete(log)
        End Try
    End Sub

    <Fact>
    Public Sub WithoutBrowserVisitLinkThrowsButLinkClickDoesNot()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", IO.Path.GetTempPath())
        Try
            Using box As New lorneVioBox()
                ' With PATH holding only the temp folder, VisitLink is expected to throw. The
                ' LinkClicked handler must absorb that failure, because any exception coming
                ' through Raise would fail the test.
                Assert.ThrowsAny(Of Exception)(Sub() box.VisitLink(box.lblWWW, box.lblWWW.Text))
                Raise(box.lblWWW, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(box.lblWWW.Links(0)))
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Sub

    ' Calls a control's protected On... method, as WinForms does when the user clicks.
    Private Shared Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ' Pumps window messages until the condition holds or ten seconds pass.
    Private Shared Function PumpUntil(condition As Func(Of Boolean)) As Boolean
        Dim limit As Date = Date.Now.AddSeconds(10)
        Do Until condition()
            If Date.Now > limit Then Return False
            ' DoEvents lets timer and click effects run on this thread. The 20 ms sleep allows
            ' about 500 checks before the ten-second limit returns False.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

End Class
