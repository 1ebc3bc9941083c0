''' <summary>
''' Makes one colour of an image transparent. The caller passes the image and a slot key through
''' addimage, and Button1 turns on colour picking. Each mouse press on the picture then samples the
''' pixel under the cursor into c and shows it in colpick. Button2 builds a copy with that colour
''' transparent and shows it here and, for slot "1" or "2", in Itemnspell.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' Slot key from addimage, read by Button2_Click.
    ''' </summary>
    Dim picbox As String
    Dim pick As Boolean
    Dim pic1 As Bitmap
    Dim c As Color
    Dim xwidth As Integer
    Dim yheight As Integer

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Sub addimage(ByVal editimage As Image, ByVal pic As String)

        picbox = pic
        PictureBox1.Image = editimage
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        pick = True

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        pic1 = CType(PictureBox1.Image, Bitmap)
        xwidth = pic1.Width
        yheight = pic1.Height
        If pick = True Then
            ' GetPixel throws outside the bitmap, so larger coordinates are skipped.
            If e.X < xwidth And e.Y < yheight Then

                c = pic1.GetPixel(e.X, e.Y)
                ' Drops alpha, matching the RGB-only colour Button2 makes transparent.
                colpick.BackColor = Color.FromArgb(c.R, c.G, c.B)
            End If
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim spr As Bitmap = New Bitmap(PictureBox1.Image)
        spr.MakeTransparent(Color.FromArgb(c.R, c.G, c.B))

        PictureBox1.Image = spr
        ' Other keys update only this form's picture.
        Select Case picbox
            Case "1"
                Itemnspell.PictureBox1.Image = spr
            Case "2"
                Itemnspell.PictureBox2.Image = spr
        End Select
    End Sub
End Class
