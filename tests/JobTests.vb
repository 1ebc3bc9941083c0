' The forms are the program's default instances, as its own code reaches them; tests run one at a
' time because those instances belong to the thread that made them.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class JobTests

    ''' <summary>A width x height picture in back, with the square (x, y, size) in front.</summary>
    Private Shared Function Picture(ByVal width As Integer, ByVal height As Integer, ByVal back As Color, ByVal front As Color, ByVal x As Integer, ByVal y As Integer, ByVal size As Integer) As Bitmap
        Dim pic As New Bitmap(width, height)
        Using g As Graphics = Graphics.FromImage(pic)
            g.Clear(back)
            g.FillRectangle(New SolidBrush(front), x, y, size, size)
        End Using
        Return pic
    End Function

    <Fact>
    Public Sub StartButtonsOpenEachTool()
        Dim main As Form1 = MyProject.Forms.Form1
        main.Show()
        Dim buttons As Button() = {main.Button1, main.Button2, main.Button3, main.Button4, main.Button5, main.Button6}
        Dim tools As Form() = {MyProject.Forms.GUI_editor, MyProject.Forms.Itemnspell, MyProject.Forms.Resource_Editor, MyProject.Forms.Form5, MyProject.Forms.tomidi, MyProject.Forms.Form3}
        For i As Integer = 0 To buttons.Length - 1
            tools(i).Hide()
            buttons(i).PerformClick()
            Assert.True(tools(i).Visible, buttons(i).Text)
        Next
        Assert.NotNull(MyProject.Forms.Form3.BackgroundImage)
    End Sub

    <Fact>
    Public Sub ColorChangerListsAndChangesColors()
        Dim changer As Form2 = MyProject.Forms.Form2
        changer.Show()
        changer.PictureBox1.Image = Picture(4, 4, Color.Red, Color.Blue, 0, 0, 2)
        changer.autodetect()
        changer.PictureBox1.Image = Picture(5, 3, Color.White, Color.Black, 1, 1, 2)
        changer.autodetect()
        Assert.Equal({Color.FromArgb(255, 255, 255, 255), Color.FromArgb(255, 0, 0, 0)}, changer.ListBox1.Items.Cast(Of Color)().OrderBy(Function(c) c.ToArgb()).Reverse())

        Dim shown As Image = changer.PictureBox1.Image
        changer.ListBox1.SelectedItem = Color.FromArgb(255, 0, 0, 0)
        changer.changecolor(Color.Lime)
        Dim result As Bitmap = CType(changer.PictureBox1.Image, Bitmap)
        Assert.NotSame(shown, result)
        For x As Integer = 0 To 4
            For y As Integer = 0 To 2
                Dim inside As Boolean = x >= 1 AndAlso x <= 2 AndAlso y >= 1
                Assert.Equal(If(inside, Color.Lime.ToArgb(), Color.White.ToArgb()), result.GetPixel(x, y).ToArgb())
            Next
        Next
        Assert.Equal(2, changer.ListBox1.Items.Count)
        Assert.Contains(Color.FromArgb(255, 0, 255, 0), changer.ListBox1.Items.Cast(Of Color)())
    End Sub

    <Fact>
    Public Sub ResourceEditorListsPreviewsOpensAndRemoves()
        ' The start path is the test host's folder, so what the test adds there goes again after it.
        Dim root As String = Application.StartupPath & "/data files"
        Dim made As Boolean = Not Directory.Exists(root)
        Dim folder As String = root & "/graphics/tilesets"
        Directory.CreateDirectory(folder)
        Try
            Picture(3, 2, Color.Yellow, Color.Navy, 0, 0, 1).Save(folder & "/grass.png", Imaging.ImageFormat.Png)
            Dim editor As Resource_Editor = MyProject.Forms.Resource_Editor
            editor.Show()
            editor.RadioButton1.Checked = True
            Assert.Equal({"grass.png"}, editor.ListBox1.Items.Cast(Of String)())

            editor.ListBox1.SelectedIndex = 0
            Assert.Equal(New Size(3, 2), editor.PictureBox1.Image.Size)
            editor.Button3.PerformClick()
            Assert.Equal(New Size(3, 2), MyProject.Forms.Form2.PictureBox1.Image.Size)
            Assert.Equal(2, MyProject.Forms.Form2.ListBox1.Items.Count)

            MyProject.Forms.Form2.PictureBox1.Image.Dispose()
            editor.Button2.PerformClick()
            Assert.False(File.Exists(folder & "/grass.png"))
            Assert.Empty(editor.ListBox1.Items)
        Finally
            If made Then Directory.Delete(root, True)
        End Try
    End Sub
End Class
