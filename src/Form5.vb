''' <summary>
''' Builds three button-state images (normal, hover, click) by drawing a background, an icon and a
''' caption onto canvases the size of three picture boxes, then saves them as JPEG files. The
''' form-level backgrounds, the icon, the font held on Lbl_font and the text in txt_normal are
''' shared inputs to every draw method. Loading a file or resetting only changes a field, and a
''' background load or reset also shows the bare background in its box. The icon and caption appear
''' only after Button4 redraws, so saving before that writes whatever the boxes currently show.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' The one icon drawn in all three states; it starts as a bundled resource and Button1 replaces
    ''' it.
    ''' </summary>
    Private icon_normal As Bitmap = My.Resources.Wooden_Sword_icon
    Private icon_hover As Bitmap
    Private icon_click As Bitmap
    ''' <summary>
    ''' Per-state backgrounds, replaced from files by Button2, Button3 and Button7 and restored by
    ''' Button8.
    ''' </summary>
    Private back_click As Bitmap = My.Resources.click
    Private back_normal As Bitmap = My.Resources.normal
    Private back_hover As Bitmap = My.Resources.hover


    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' If the dialog is cancelled, FileName is empty, the Bitmap constructor throws, and the empty
    ''' Catch keeps the previous icon.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim load_icon As New OpenFileDialog()
            load_icon.ShowDialog()
            icon_normal = New Bitmap(load_icon.FileName)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Stretches the background over a canvas the size of the box and scales the icon to 29x29 at
    ''' x=5. The caption is drawn at x=30, with y set to the font size truncated to an integer, so a
    ''' 12-point font puts the text at y=12.
    ''' </summary>
    Sub drawnormal()
        Dim ImageResult As New Bitmap(normal_img.Width, normal_img.Height)
        Dim Location As New Point(30, CInt(Lbl_font.Font.Size))
        Using g As Graphics = Graphics.FromImage(ImageResult)
            g.DrawImage(back_normal, 0, 0, normal_img.Width, normal_img.Height)
            g.DrawImage(icon_normal, 5, 0, 29, 29)
            g.DrawString(txt_normal.Text, Lbl_font.Font, Brushes.WhiteSmoke, Location)
        End Using
        normal_img.Image = ImageResult
    End Sub
    ''' <summary>
    ''' Same layout as drawnormal on the hover background; the caption also comes from txt_normal,
    ''' so all three states share one text.
    ''' </summary>
    Sub drawhover()
        Dim ImageResult As New Bitmap(hover_img.Width, hover_img.Height)
        Dim Location As New Point(30, CInt(Lbl_font.Font.Size))
        Using g As Graphics = Graphics.FromImage(ImageResult)
            g.DrawImage(back_hover, 0, 0, hover_img.Width, hover_img.Height)
            g.DrawImage(icon_normal, 5, 0, 29, 29)
            g.DrawString(txt_normal.Text, Lbl_font.Font, Brushes.WhiteSmoke, Location)
        End Using
        hover_img.Image = ImageResult
    End Sub
    ''' <summary>
    ''' Same layout on the click background.
    ''' </summary>
    Sub drawclick()
        Dim ImageResult As New Bitmap(click_img.Width, click_img.Height)
        Dim Location As New Point(30, CInt(Lbl_font.Font.Size))
        Using g As Graphics = Graphics.FromImage(ImageResult)
            g.DrawImage(back_click, 0, 0, click_img.Width, click_img.Height)
            g.DrawImage(icon_normal, 5, 0, 29, 29)
            g.DrawString(txt_normal.Text, Lbl_font.Font, Brushes.WhiteSmoke, Location)
        End Using
        click_img.Image = ImageResult
    End Sub

    ''' <summary>
    ''' Rebuilds all three previews from the current fields; changes made since the last click
    ''' appear only after this runs.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        drawnormal()
        drawhover()
        drawclick()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            Dim load_text As New FontDialog
            ' The font is kept on the label so it previews there, and the draw methods read it
            ' from the label; a cancelled dialog keeps the font.
            If load_text.ShowDialog() = DialogResult.OK Then Lbl_font.Font = load_text.Font
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Files go to the chosen folder as normal.jpg, hover.jpg and click.jpg. If a box has no image,
    ''' the Save call throws and the message box reports it, but any files written before that point
    ''' remain.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try
            Dim save_ As New FolderBrowserDialog
            ' Without a chosen folder nothing is written.
            If save_.ShowDialog() <> DialogResult.OK OrElse save_.SelectedPath = "" Then Exit Sub
            normal_img.Image.Save(save_.SelectedPath + "/" + "normal" + ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            hover_img.Image.Save(save_.SelectedPath + "/" + "hover" + ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
            click_img.Image.Save(save_.SelectedPath + "/" + "click" + ".jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        Catch ex As Exception
            MsgBox("Failed to save images! " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A cancelled dialog leaves FileName empty, so FromFile throws and the empty Catch keeps the
    ''' old background. The preview then shows the bare background until Button4 redraws.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim replace_normal As New OpenFileDialog
            replace_normal.ShowDialog()
            ' A copy, so the file is not held open and can be saved over.
            Using loaded As Image = Image.FromFile(replace_normal.FileName)
                back_normal = New Bitmap(loaded)
            End Using
            normal_img.Image = back_normal
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same flow as Button2 for the hover background.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            Dim replace_hover As New OpenFileDialog
            replace_hover.ShowDialog()
            Using loaded As Image = Image.FromFile(replace_hover.FileName)
                back_hover = New Bitmap(loaded)
            End Using
            hover_img.Image = back_hover
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Same flow for the click background.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            Dim replace_click As New OpenFileDialog
            replace_click.ShowDialog()
            Using loaded As Image = Image.FromFile(replace_click.FileName)
                back_click = New Bitmap(loaded)
            End Using
            click_img.Image = back_click
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Restores the bundled backgrounds and shows them bare. The icon and font are left as they
    ''' are.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        back_click = My.Resources.click
        back_normal = My.Resources.normal
        back_hover = My.Resources.hover
        normal_img.Image = back_normal
        click_img.Image = back_click
        hover_img.Image = back_hover
    End Sub

    Private Sub txt_normal_TextChanged(sender As Object, e As EventArgs) Handles txt_normal.TextChanged

    End Sub
End Class
