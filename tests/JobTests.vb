' The forms are the program's default instances, as its own code reaches them; tests run one at a
' time because those instances belong to the thread that made them.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class JobTests

    ''' <summary>A width x height picture in back, with the square (x, y, size) in front.</summary>
    Private Shared Function Picture(ByVal width As Integer, ByVal height As Integer, ByVal back As Color, ByVal front As Color, ByVal x As Integer, ByVal y As Integer, ByVal size As Integer) As Bitmap
        ' A size of 0 fills nothing and leaves the whole picture in back; the icon test uses that
        ' for its all-red 48x48 picture.
        Dim pic As New Bitmap(width, height)
        Using g As Graphics = Graphics.FromImage(pic)
            g.Clear(back)
            g.FillRectangle(New SolidBrush(front), x, y, size, size)
        End Using
        Return pic
    End Function

    ''' <summary>Runs act; each window that it shows modally takes the next of answers, or is closed once
    ''' none is left. Returns how many windows it showed.</summary>
    Private Shared Function Dismissing(ByVal act As Action, ByVal ParamArray answers As Action(Of Form)()) As Integer
        Dim shown As New List(Of Form)
        ' A Windows Forms timer ticks on the test thread, and a modal dialog's own message loop
        ' keeps pumping it, so the handler runs while act is blocked.
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        ' ToList takes a snapshot first, since closing a box
                                        ' changes OpenForms; only modal windows not yet in shown
                                        ' count, so tools opened with Show are ignored and no box
                                        ' is handled twice.
                                        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso Not shown.Contains(f)).ToList()
                                            shown.Add(box)
                                            ' BeginInvoke runs the answer after the tick returns,
                                            ' inside the dialog's loop. With one answer and two
                                            ' windows, the first is answered, the second closed,
                                            ' and 2 is returned.
                                            If shown.Count > answers.Length Then box.Close() Else box.BeginInvoke(answers(shown.Count - 1), box)
                                        Next
                                    End Sub
            closer.Start()
            act()
        End Using
        Return shown.Count
    End Function

    Private Shared Function Parts(ByVal c As Control) As IEnumerable(Of Control)
        ' Depth first: each child comes right before its own descendants, so controls nested
        ' inside dialog panels are found.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(part) {part}.Concat(Parts(part)))
    End Function

    ''' <summary>An answer that enters path in a file or folder dialog, where one is given, then clicks the
    ''' button labelled label.</summary>
    Private Shared Function Clicking(ByVal label As String, Optional ByVal path As String = Nothing) As Action(Of Form)
        Return Sub(box)
                   Dim tree As TreeView = Parts(box).OfType(Of TreeView)().FirstOrDefault()
                   ' A tree view marks a folder dialog; without one the dialog is taken for a file
                   ' dialog.
                   If path IsNot Nothing AndAlso tree IsNot Nothing Then
                       ' Mono's folder dialog reads the path of the dialog that owns its tree.
                       CallByName(tree.GetType().GetField("parentDialog", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(tree), "SelectedPath", CallType.Let, path)
                   ElseIf path IsNot Nothing Then
                       ' The file name box is the first combo box that can be typed in; First
                       ' throws if there is none.
                       Parts(box).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   End If
                   ' First throws when no button carries exactly that text.
                   Parts(box).OfType(Of Button)().First(Function(b) b.Text = label).PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub StartButtonsOpenEachTool()
        Dim main As Form1 = MyProject.Forms.Form1
        main.Show()
        Dim buttons As Button() = {main.Button1, main.Button2, main.Button3, main.Button4, main.Button5, main.Button6}
        Dim tools As Form() = {MyProject.Forms.GUI_editor, MyProject.Forms.Itemnspell, MyProject.Forms.Resource_Editor, MyProject.Forms.Form5, MyProject.Forms.tomidi, MyProject.Forms.Form3}
        For i As Integer = 0 To buttons.Length - 1
            ' Default instances outlive each test, so hiding first keeps an earlier test's window
            ' from passing the check.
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
        ' A second, different image must replace the first list, not add to it.
        changer.PictureBox1.Image = Picture(5, 3, Color.White, Color.Black, 1, 1, 2)
        changer.autodetect()
        ' GetPixel gives colours without known names, so the list holds FromArgb values; sorted
        ' descending, ToArgb puts white (-1) before black (-16777216).
        Assert.Equal({Color.FromArgb(255, 255, 255, 255), Color.FromArgb(255, 0, 0, 0)}, changer.ListBox1.Items.Cast(Of Color)().OrderByDescending(Function(c) c.ToArgb()))

        Dim shown As Image = changer.PictureBox1.Image
        ' FromArgb is used, not Color.Black, because Color equality also compares known-colour
        ' names.
        changer.ListBox1.SelectedItem = Color.FromArgb(255, 0, 0, 0)
        changer.changecolor(Color.Lime)
        Dim result As Bitmap = CType(changer.PictureBox1.Image, Bitmap)
        Assert.NotSame(shown, result)
        For x As Integer = 0 To 4
            For y As Integer = 0 To 2
                ' The square covers x 1 to 2 and y 1 to 2; the picture is 3 high, so y >= 1
                ' suffices.
                Dim inside As Boolean = x >= 1 AndAlso x <= 2 AndAlso y >= 1
                Assert.Equal(If(inside, Color.Lime.ToArgb(), Color.White.ToArgb()), result.GetPixel(x, y).ToArgb())
            Next
        Next
        ' Detecting again after the change leaves white and lime, with black gone.
        Assert.Equal(2, changer.ListBox1.Items.Count)
        Assert.Contains(Color.FromArgb(255, 0, 255, 0), changer.ListBox1.Items.Cast(Of Color)())
    End Sub

    <Fact>
    Public Sub ResourceEditorListsPreviewsOpensAndRemoves()
        ' The start path is the test host's folder, so what the test adds there goes again after it.
        Dim root As String = Application.StartupPath & "/data files"
        ' Only a tree the test itself made is deleted in Finally.
        Dim made As Boolean = Not Directory.Exists(root)
        Dim folder As String = root & "/graphics/tilesets"
        Directory.CreateDirectory(folder)
        Try
            ' The single navy pixel over yellow gives two colours, checked once the picture
            ' reaches Form2.
            Picture(3, 2, Color.Yellow, Color.Navy, 0, 0, 1).Save(folder & "/grass.png", Imaging.ImageFormat.Png)
            Dim editor As Resource_Editor = MyProject.Forms.Resource_Editor
            editor.Show()
            ' With RadioButton1 checked, the list shows just the name of the file saved above.
            editor.RadioButton1.Checked = True
            Assert.Equal({"grass.png"}, editor.ListBox1.Items.Cast(Of String)())

            editor.ListBox1.SelectedIndex = 0
            Assert.Equal(New Size(3, 2), editor.PictureBox1.Image.Size)
            ' Button3 hands the preview to Form2's default instance, which lists its colours.
            editor.Button3.PerformClick()
            Assert.Equal(New Size(3, 2), MyProject.Forms.Form2.PictureBox1.Image.Size)
            Assert.Equal(2, MyProject.Forms.Form2.ListBox1.Items.Count)

            ' Button2 deletes the selected file from disk and leaves the list empty.
            editor.Button2.PerformClick()
            Assert.False(File.Exists(folder & "/grass.png"))
            Assert.Empty(editor.ListBox1.Items)
        Finally
            If made Then Directory.Delete(root, True)
        End Try
    End Sub

    <Fact>
    Public Sub GuiEditorDrawsTheTemplateAtItsSize()
        Dim editor As GUI_editor = MyProject.Forms.GUI_editor
        editor.Show()
        editor.RadioButton2.Checked = True
        editor.rec_color.BackColor = Color.Red
        ' Red at two points and a non-red pixel between them show the colour fills only parts of
        ' the 194x270 template.
        editor.Button3.PerformClick()
        Dim preview As Bitmap = CType(editor.PictureBox1.Image, Bitmap)
        Assert.Equal(New Size(194, 270), preview.Size)
        Assert.Equal(Color.Red.ToArgb(), preview.GetPixel(100, 110).ToArgb())
        Assert.Equal(Color.Red.ToArgb(), preview.GetPixel(150, 240).ToArgb())
        Assert.NotEqual(Color.Red.ToArgb(), preview.GetPixel(100, 200).ToArgb())
    End Sub

    <Fact>
    Public Sub IconMakerJoinsTwoPicturesOverTheirBackColors()
        Dim maker As Itemnspell = MyProject.Forms.Itemnspell
        maker.Show()
        maker.PictureBox1.Image = Picture(48, 48, Color.Red, Color.Red, 0, 0, 0)
        maker.PictureBox2.Image = Picture(32, 32, Color.Transparent, Color.Blue, 0, 0, 16)
        maker.PictureBox2.BackColor = Color.Green
        ' PictureBox2's transparent parts take its BackColor in the result.
        maker.Button8.PerformClick()
        Dim icon As Bitmap = CType(maker.PictureBox3.Image, Bitmap)
        Assert.Equal(New Size(64, 32), icon.Size)
        ' The left half comes from PictureBox1 and the right from PictureBox2: (36, 4) lies 4
        ' pixels into the right half, inside the 16-pixel blue square, while (60, 28) lies outside
        ' it and shows green.
        Assert.Equal(Color.Red.ToArgb(), icon.GetPixel(5, 28).ToArgb())
        Assert.Equal(Color.Blue.ToArgb(), icon.GetPixel(36, 4).ToArgb())
        Assert.Equal(Color.Green.ToArgb(), icon.GetPixel(60, 28).ToArgb())

        maker.PictureBox2.Image = Nothing
        ' With no second picture, any modal message is closed, and the icon already built must
        ' stay the same object.
        Dismissing(Sub() maker.Button8.PerformClick())
        Assert.Same(icon, maker.PictureBox3.Image)
    End Sub

    <Fact>
    Public Sub ColorSelectorClearsThePickedColorForItsPicture()
        Dim maker As Itemnspell = MyProject.Forms.Itemnspell
        ' Cleared first, so the last check shows the selector never sets it.
        maker.PictureBox2.Image = Nothing
        Dim selector As Form4 = MyProject.Forms.Form4
        selector.Show()
        selector.addimage(Picture(10, 10, Color.White, Color.Red, 2, 2, 4), "1")
        selector.Button1.PerformClick()
        ' OnMouseDown is protected, so reflection raises the event a click at (3, 3) would, inside
        ' the red square spanning 2 to 5.
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(selector.PictureBox1, {New MouseEventArgs(MouseButtons.Left, 1, 3, 3, 0)})
        Assert.Equal(Color.Red.ToArgb(), selector.colpick.BackColor.ToArgb())
        selector.Button2.PerformClick()
        Dim result As Bitmap = CType(maker.PictureBox1.Image, Bitmap)
        Assert.Equal(0, result.GetPixel(3, 3).A)
        Assert.Equal(Color.White.ToArgb(), result.GetPixel(0, 0).ToArgb())
        Assert.Null(maker.PictureBox2.Image)
    End Sub

    <Fact>
    Public Sub ButtonCreatorDrawsEachStateAtThePreviewSize()
        Dim creator As Form5 = MyProject.Forms.Form5
        creator.Show()
        Dim boxes As PictureBox() = {creator.normal_img, creator.hover_img, creator.click_img}
        Dim backs As Bitmap() = {EO_Editor.My.Resources.Resources.normal, EO_Editor.My.Resources.Resources.hover, EO_Editor.My.Resources.Resources.click}
        creator.Button4.PerformClick()
        For i As Integer = 0 To 2
            Dim drawn As Bitmap = CType(boxes(i).Image, Bitmap)
            ' Each state is drawn at its picture box's size; at (66, 26) the background shows
            ' through, while (10, 10) is drawn over.
            Assert.Equal(boxes(i).Size, drawn.Size)
            Assert.Equal(backs(i).GetPixel(66, 26).ToArgb(), drawn.GetPixel(66, 26).ToArgb())
            Assert.NotEqual(backs(i).GetPixel(10, 10).ToArgb(), drawn.GetPixel(10, 10).ToArgb())
        Next

        ' A cancelled folder dialog writes nothing; a save that fails says so.
        Dismissing(Sub() creator.Button5.PerformClick())
        ' The first run gets no answer, so its folder dialog is closed.
        Assert.False(File.Exists("/normal.jpg"))
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' A folder named normal.jpg makes that save fail and adds an error box: two windows, the
        ' second closed unanswered.
        Directory.CreateDirectory(folder & "/normal.jpg")
        Assert.Equal(2, Dismissing(Sub() creator.Button5.PerformClick(), Clicking("OK", folder)))
        Directory.Delete(folder & "/normal.jpg")
        ' With the blocker gone only the folder dialog shows, and click.jpg, the last state, gets
        ' written.
        Assert.Equal(1, Dismissing(Sub() creator.Button5.PerformClick(), Clicking("OK", folder)))
        Assert.True(File.Exists(folder & "/click.jpg"))
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub MidiExportWritesThePickedFileOverAnExistingOne()
        Dim exporter As tomidi = MyProject.Forms.tomidi
        exporter.Show()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        File.WriteAllText(folder & "/song.mp3", "tune")
        File.WriteAllText(folder & "/song.mid", "older")
        Dismissing(Sub() exporter.Button1.PerformClick(), Clicking("Open", folder & "/song.mp3"))
        ' The save dialog asks before it replaces song.mid, and OK answers it.
        Assert.Equal(2, Dismissing(Sub() exporter.Button2.PerformClick(), Clicking("Save", folder & "/song.mid"), Clicking("OK")))
        ' song.mid now holds the picked file's text, so the export wrote those bytes over the
        ' older file.
        Assert.Equal("tune", File.ReadAllText(folder & "/song.mid"))
        Directory.Delete(folder, True)
    End Sub
End Class
