Public Class Form2

    ''' <summary>
    ''' Lists each distinct colour of the shown image once, in place of what an earlier image listed.
    ''' </summary>
    Sub autodetect()
        ListBox1.Items.Clear()
        Dim pic As New Bitmap(PictureBox1.Image)
        Dim found As New HashSet(Of Color)
        For x As Integer = 0 To pic.Width - 1
            For y As Integer = 0 To pic.Height - 1
                Dim c As Color = pic.GetPixel(x, y)
                If found.Add(c) Then ListBox1.Items.Add(c)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Every pixel of the colour selected in ListBox1 takes newcolor, on a new Bitmap, so the image
    ''' that was handed in stays unchanged; then the list is detected again.
    ''' </summary>
    Sub changecolor(ByVal newcolor As Color)
        Dim oldcolor As Color = CType(ListBox1.SelectedItem, Color)
        Dim pic As New Bitmap(PictureBox1.Image)
        For x As Integer = 0 To pic.Width - 1
            For y As Integer = 0 To pic.Height - 1
                If pic.GetPixel(x, y) = oldcolor Then pic.SetPixel(x, y, newcolor)
            Next
        Next
        PictureBox1.Image = pic
        autodetect()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        Dim dialog As New ColorDialog
        If dialog.ShowDialog() = DialogResult.OK Then changecolor(dialog.Color)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim savediag As New SaveFileDialog
            savediag.Filter = "PNG Image|*.png"
            ' A cancelled dialog writes nothing.
            If savediag.ShowDialog() <> DialogResult.OK Then Exit Sub
            PictureBox1.Image.Save(savediag.FileName, System.Drawing.Imaging.ImageFormat.Png)
        Catch ex As Exception
            MsgBox("Failed to save image! " & ex.Message)
        End Try
    End Sub
End Class
