''' <summary>
''' Main window: each button shows its tool's default instance, so repeated clicks reuse one window.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Show on the default instance only makes it visible; the start test hides each tool first, so
    ''' its Visible check depends on this click.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GUI_editor.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Itemnspell.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Resource_Editor.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form5.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        tomidi.Show()
    End Sub

    ''' <summary>
    ''' Once shown, Form3 carries a background image, as the start test asserts.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Form3.Show()
    End Sub
End Class
