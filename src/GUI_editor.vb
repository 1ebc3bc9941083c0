''' <summary>
''' Builds preview images of game window layouts (bank, character, description, inventory, shop,
''' trade), which the user can recolour, retitle, place over a chosen background and save to disk.
''' The radio buttons only record a layout key in selected. The colour and background buttons only
''' update rec_color and background. Nothing is drawn until Button3 calls drawall, which reads all
''' three along with TextBox1 and title_font. drawall replaces PictureBox1's image, and Button4
''' saves whatever image is there, so a saved file shows the last redraw rather than the current
''' settings.
''' </summary>
Public Class GUI_editor

    ''' <summary>
    ''' Layout key matched by the Select Case in drawall. It stays Nothing until a radio button
    ''' handler runs, and RadioButton4, 6, 7 and 9 all set the same "inventory" key.
    ''' </summary>
    Dim selected As String
    ''' <summary>
    ''' Built with New Bitmap from the embedded resource image, so it is a separate bitmap that
    ''' Button1_Click can dispose. Every layout stretches it across the whole canvas.
    ''' </summary>
    Dim background As New Bitmap(My.Resources.simple_background_by_g123u_d429kq7)
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim dialog As New ColorDialog
        ' Only an OK result changes the colour. rec_color's BackColor is the one colour drawall
        ' uses for both the panels and the title text.
        If dialog.ShowDialog() = DialogResult.OK Then rec_color.BackColor = dialog.Color
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        selected = "bank"
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        selected = "character"
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        selected = "description"
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        selected = "inventory"
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        selected = "shop"
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        selected = "inventory"
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        selected = "inventory"
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        selected = "trade"
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        selected = "inventory"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim dialog As New OpenFileDialog
            dialog.Filter = "Images|*.png;*.jpg;*.bmp"
            dialog.ShowDialog()
            ' An empty or unreadable file name throws here, and the Catch keeps the previous
            ' background; a loaded one lets the previous one and its file go.
            Dim previous As Bitmap = background
            background = New Bitmap(dialog.FileName)
            previous.Dispose()
            MsgBox("Background uploaded: " & dialog.SafeFileName)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Each case makes a canvas of fixed size, stretches background across it, fills the layout's
    ''' panels with the chosen colour and writes TextBox1's text at (3, 0) with the same brush. For
    ''' "trade" the canvas is 480 by 384 with two 194 by 246 panels at x 28 and x 257, so they span
    ''' 28 to 222 and 257 to 451, leaving a 35 pixel gap. If no key matches, bitmap1 stays Nothing
    ''' and the preview is cleared.
    ''' </summary>
    Sub drawall()
        Dim brush As New SolidBrush(rec_color.BackColor)
        Dim bitmap1 As Bitmap
        Select Case selected
            Case "bank"

                bitmap1 = New Bitmap(480, 384)
                Using g As Graphics = Graphics.FromImage(bitmap1)
                    g.DrawImage(background, 0, 0, bitmap1.Width, bitmap1.Height)
                    g.FillRectangle(brush, 34, 35, 410, 320)
                    g.DrawString(TextBox1.Text, title_font.Font, brush, 3, 0)
                End Using


            Case "character"
                bitmap1 = New Bitmap(194, 270)
                Using g As Graphics = Graphics.FromImage(bitmap1)
                    g.DrawImage(background, 0, 0, bitmap1.Width, bitmap1.Height)
                    g.FillRectangle(brush, 48, 60, 104, 103)
                    g.FillRectangle(brush, 16, 223, 36, 33)
                    g.FillRectangle(brush, 57, 223, 36, 33)
                    g.FillRectangle(brush, 99, 223, 36, 33)
                    g.FillRectangle(brush, 140, 223, 36, 33)
                    g.DrawString(TextBox1.Text, title_font.Font, brush, 3, 0)
                End Using


            Case "description"
                bitmap1 = New Bitmap(210, 238)
                Using g As Graphics = Graphics.FromImage(bitmap1)
                    g.DrawImage(background, 0, 0, bitmap1.Width, bitmap1.Height)
                    g.FillRectangle(brush, 12, 12, 183, 18)
                    g.FillRectangle(brush, 12, 117, 183, 110)
                    g.DrawString(TextBox1.Text, title_font.Font, brush, 3, 0)
                End Using
            Case "inventory"

                bitmap1 = New Bitmap(194, 270)
                Using g As Graphics = Graphics.FromImage(bitmap1)
                    g.DrawImage(background, 0, 0, bitmap1.Width, bitmap1.Height)
                    g.FillRectangle(brush, 0, 24, 194, 246)
                    g.DrawString(TextBox1.Text, title_font.Font, brush, 3, 0)
                End Using

            Case "shop"

                bitmap1 = New Bitmap(275, 341)
                Using g As Graphics = Graphics.FromImage(bitmap1)
                    g.DrawImage(background, 0, 0, bitmap1.Width, bitmap1.Height)
                    g.FillRectangle(brush, 40, 42, 194, 212)
                    g.DrawString(TextBox1.Text, title_font.Font, brush, 3, 0)

                End Using
            Case "trade"
                bitmap1 = New Bitmap(480, 384)
                Using g As Graphics = Graphics.FromImage(bitmap1)
                    g.DrawImage(background, 0, 0, bitmap1.Width, bitmap1.Height)
                    g.FillRectangle(brush, 28, 32, 194, 246)
                    g.FillRectangle(brush, 257, 32, 194, 246)
                    g.DrawString(TextBox1.Text, title_font.Font, brush, 3, 0)

                End Using

        End Select
        ' The old preview image is disposed before it is replaced, so each redraw frees the
        ' previous bitmap. The new one stays in PictureBox1 until the next redraw.
        brush.Dispose()
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = bitmap1

    End Sub

    Private Sub GUI_editor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
   

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' drawall runs only from here, so changes to layout, colour, title or background show up
        ' only after this button is pressed.
        drawall()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            Dim dialog As New SaveFileDialog
            dialog.Filter = "Images|*.png;*.bmp;*.jpg"
            ' Cancelling returns without writing anything.
            If dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' The file's extension picks its format. With nothing drawn yet this throws, and the
            ' Catch says so.
            Dim format As System.Drawing.Imaging.ImageFormat = System.Drawing.Imaging.ImageFormat.Png
            ' Lower-casing makes the check case-insensitive, so "Menu.BMP" is saved as BMP. Any
            ' other name, including one without an extension, is saved as PNG.
            If dialog.FileName.ToLower().EndsWith(".bmp") Then format = System.Drawing.Imaging.ImageFormat.Bmp
            If dialog.FileName.ToLower().EndsWith(".jpg") Then format = System.Drawing.Imaging.ImageFormat.Jpeg
            PictureBox1.Image.Save(dialog.FileName, format)
            
        Catch ex As Exception
            MsgBox("Failed to save image! " & ex.Message)
        End Try
    End Sub
End Class
