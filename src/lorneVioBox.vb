''' <summary>
''' A form that hides itself when OK is clicked or when Timer1 fires once, and opens the text of
''' lblWWW when that label or Picture1 is clicked. Both click handlers go through VisitLink, which
''' marks a LinkLabel sender as visited and starts iexplore with the link.
''' </summary>
Public Class lorneVioBox
    Private SuchKeyValue(99) As String
    Private SuchKeyValueAnzahl As Short
    Private mTitleName As String
    Private mTitleName2 As String
    Private mJobDescr As String
    Private mCopyright As String
    Private mWinVersions As String
    Private mApplName As String
    Private mApplVersion As String

    Private mRegistryTitle As String
    Private mINIFileName As String

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        Me.Hide()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.Hide()
        ' Disabling after the first tick makes the timer hide the form only once.
        Timer1.Enabled = False
    End Sub

    Private Sub Picture1_Click(sender As Object, e As EventArgs) Handles Picture1.Click
        ' Any error from starting the process is caught here and dropped, so a click never
        ' surfaces an exception.
        Try
            VisitLink(sender, lblWWW.Text)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lblWWW_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblWWW.LinkClicked
        Try
            VisitLink(sender, lblWWW.Text)
        Catch ex As Exception

        End Try

    End Sub

    Public Sub VisitLink(ByVal contr As Object, ByVal Link As String)
        ' Only a LinkLabel sender gets LinkVisited set, so a PictureBox sender skips this step.
        If TypeOf contr Is LinkLabel Then
            contr.LinkVisited = True
        End If
        Dim info As ProcessStartInfo = New ProcessStartInfo()
        With info
            .FileName = "iexplore"
            .Arguments = " " & Link
        End With
        Process.Start(info)
    End Sub

End Class
