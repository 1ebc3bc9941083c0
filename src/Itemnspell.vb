''' <summary>
''' Builds a 64 by 32 picture from two 32 by 32 halves and saves it. Each half is set up separately:
''' a picture loaded from a file and a background color, either one chosen in a dialog or
''' Transparent. Button8 paints the left half from PictureBox1 and the right half from PictureBox2,
''' then shows the result in PictureBox3. Button5 and Button9 then save that result. A loaded
''' picture can instead go to Form4, and its picture box is then left unchanged. Both picture boxes
''' must hold an image before Button8 can draw.
''' </summary>
Public Class Itemnspell
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim opndiag As New OpenFileDialog
            opndiag.Title = "Open image"
            ' A cancelled dialog changes nothing. Loading before the question means a file that is
            ' no picture is reported before anything changes.
            If opndiag.ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim bmp1 As New Bitmap(opndiag.FileName)
            If MsgBox("Do you want to remove background color?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Form4.Show()
                ' Button2_Click makes the same call with "2", which is the only difference between
                ' the two handlers.
                Form4.addimage(bmp1, "1")
            Else
                PictureBox1.Image = bmp1
            End If
        Catch ex As Exception
            MsgBox("Unable to open picture! " & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim opndiag As New OpenFileDialog
            opndiag.Title = "Open image"
            If opndiag.ShowDialog() <> DialogResult.OK Then Exit Sub
            Dim bmp1 As New Bitmap(opndiag.FileName)
            If MsgBox("Do you want to remove background color?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Form4.Show()
                Form4.addimage(bmp1, "2")
            Else
                PictureBox2.Image = bmp1
            End If
        Catch ex As Exception
            MsgBox("Unable to open picture! " & ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim colordiag1 As New ColorDialog
        ' Cancelling the dialog keeps the current color.
        If colordiag1.ShowDialog() = DialogResult.OK Then PictureBox1.BackColor = colordiag1.Color
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim colordiag2 As New ColorDialog
        If colordiag2.ShowDialog() = DialogResult.OK Then PictureBox2.BackColor = colordiag2.Color
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' A transparent brush paints nothing in Button8. That half then keeps the new Bitmap's
        ' starting pixels, which are fully transparent.
        PictureBox1.BackColor = Color.Transparent
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        PictureBox2.BackColor = Color.Transparent
    End Sub

    Private Sub Itemnspell_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            Dim savediag As New SaveFileDialog
            ' This handler passes ImageFormat.Bmp explicitly, so the file is written as BMP
            ' whatever extension is typed.
            savediag.Filter = "BMP Image|*.bmp"
            If savediag.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' Before Create has run the image is Nothing, so the call throws and the Catch says so.
            PictureBox3.Image.Save(savediag.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
        Catch ex As Exception
            MsgBox("Failed to save icon! " & ex.Message)
        End Try
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            ' Each source picture is stretched to 32 by 32 with no regard to its proportions. For
            ' example, a 100 by 50 picture is squeezed to half its width and about two thirds of
            ' its height.
            Dim bmp1 As New Bitmap(64, 32)
            Dim brush1 As Brush = New SolidBrush(PictureBox1.BackColor)
            Dim brush2 As Brush = New SolidBrush(PictureBox2.BackColor)
            Using g As Graphics = Graphics.FromImage(bmp1)
                ' The backgrounds are filled first so that the pictures drawn next lie on top of
                ' them.
                g.FillRectangle(brush1, New Rectangle(0, 0, 32, 32))
                g.FillRectangle(brush2, New Rectangle(32, 0, 32, 32))
                ' If either picture box has no image, DrawImage throws. The Catch then shows the
                ' message and PictureBox3 keeps its old image.
                g.DrawImage(PictureBox1.Image, 0, 0, 32, 32)
                g.DrawImage(PictureBox2.Image, 32, 0, 32, 32)
            End Using
            brush1.Dispose()
            brush2.Dispose()
            ' PictureBox3 is updated only once both halves have drawn without error.
            PictureBox3.Image = bmp1
        Catch ex As Exception
            MsgBox("Unabled to draw picture!")
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            Dim savediag As New SaveFileDialog
            savediag.Filter = "PNG Image|*.png"
            If savediag.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' No format argument is passed here, unlike Button5; only the filter suggests PNG.
            PictureBox3.Image.Save(savediag.FileName)
        Catch ex As Exception
            MsgBox("Failed to save icon! " & ex.Message)
        End Try
    End Sub
End Class
