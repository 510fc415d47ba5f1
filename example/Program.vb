' Example host: shows one lorneVioBox in a form.
' Arguments, each optional and in this order: title, version, web address, licence holder.
Module Program

    Sub Main(args As String())
        Dim box As New lorneVio.lorneVioBox()
        Dim targets As Control() = {box.lblTitle, box.lblVersion, box.lblWWW, box.txtLicence}
        For i As Integer = 0 To Math.Min(args.Length, targets.Length) - 1
            targets(i).Text = args(i)
        Next
        Dim form As New Form()
        form.Controls.Add(box)
        form.ClientSize = box.Size
        Application.Run(form)
    End Sub

End Module
