' Browses, previews and manages image files kept in category folders under "data files/graphics"
' beneath the application's startup folder. Each radio button handler fills ListBox1 with bare
' file names from one folder and stores a category key in `selected`. The preview, open, add and
' delete handlers all rebuild a full path from that key plus the listed name, so a category must
' be picked before any of them can act. Picking an entry previews it in PictureBox1, Button3 loads
' it into Form2 and calls Form2.autodetect, Button1 copies a new image into the folder, and
' Button2 deletes the picked file.
Imports System.IO

Public Class Resource_Editor
    ''' <summary>
    ''' Category key shared by every handler; it stays Nothing until a radio button fires. Two keys
    ''' differ from their folder names ("tileset" uses "tilesets", "spells" uses "spellicons"), so
    ''' each handler maps the key to its folder itself.
    ''' </summary>
    Dim selected As String

    ''' <summary>
    ''' CheckedChanged runs whenever Checked changes, whether the button is being checked or
    ''' unchecked, and each run clears and refills the list and resets the key.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ListBox1.Items.Clear()
        ' GetFiles returns full paths, including files of any type, so the list may show
        ' non-images. An empty folder leaves the list empty, and a missing folder makes GetFiles
        ' throw, with no handler here to catch it.
        Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/tilesets")

        For Each CharFilename As String In CharFiles
            ' This strips the folder prefix so only the file name is listed. For example, with
            ' StartupPath "/tool", "/tool/data files/graphics/tilesets/grass.png" becomes
            ' "grass.png". The prefix must equal the GetFiles path plus a trailing slash, and
            ' Replace is case-sensitive.
            Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/tilesets/", "")

            ListBox1.Items.Add(a)
        Next CharFilename
        ' The key is set only after the list is filled, so the other handlers read names that came
        ' from this folder.
        selected = "tileset"
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' With nothing picked there is no name to build a path from, as happens once the list has
        ' been cleared.
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        ' The full path is rebuilt from the category folder and the listed name, so the folder
        ' here must match the one used to fill the list. The previous preview, and its file, go.
        Dim previous As Image = PictureBox1.Image
        ' If the key is Nothing or unmatched, no case runs and the preview keeps its image;
        ' `previous` is then that same image, so the disposal check below leaves it alone.
        Select Case selected
            Case "tileset"
                ' Image.FromFile keeps the file locked until the image is disposed, which is why
                ' the old preview is disposed and why Button2 releases the preview before
                ' deleting. A file that is not a readable image throws here, uncaught.
                PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/tilesets/" & ListBox1.Text)
            Case "characters"
                PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/characters/" & ListBox1.Text)
            Case "items"
                PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/items/" & ListBox1.Text)
            Case "spells"
                PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/spellicons/" & ListBox1.Text)
            Case "animations"
                PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/animations/" & ListBox1.Text)
            Case "paperdolls"
                PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/paperdolls/" & ListBox1.Text)
            Case "faces"
                PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/faces/" & ListBox1.Text)
        End Select
        ' Disposal happens only after the new image is assigned, so the box never shows a disposed
        ' image.
        If previous IsNot Nothing AndAlso previous IsNot PictureBox1.Image Then previous.Dispose()
    End Sub

    ''' <summary>
    ''' Empty, so the list stays blank until a radio button is checked.
    ''' </summary>
    Private Sub Resource_Editor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Same path building as the preview handler, but the image goes to Form2's picture box.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        ' The picture that Form2 showed before, and its file, go once the new one is in place.
        Dim previous As Image = Form2.PictureBox1.Image
        Select Case selected
            Case "tileset"
                ' Form2 is shown, then given the image, then autodetect runs, so autodetect always
                ' runs after the new picture has been assigned.
                Form2.Show()
                Form2.PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/tilesets/" & ListBox1.Text)
                Form2.autodetect()
            Case "characters"
                Form2.Show()
                Form2.PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/characters/" & ListBox1.Text)
                Form2.autodetect()
            Case "items"
                Form2.Show()
                Form2.PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/items/" & ListBox1.Text)
                Form2.autodetect()
            Case "spells"
                Form2.Show()
                Form2.PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/spellicons/" & ListBox1.Text)
                Form2.autodetect()
            Case "animations"
                Form2.Show()
                Form2.PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/animations/" & ListBox1.Text)
                Form2.autodetect()
            Case "paperdolls"
                Form2.Show()
                Form2.PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/paperdolls/" & ListBox1.Text)
                Form2.autodetect()
            Case "faces"
                Form2.Show()
                Form2.PictureBox1.Image = Image.FromFile(Application.StartupPath & "/data files/graphics/faces/" & ListBox1.Text)
                Form2.autodetect()
        End Select
        ' If no case matched, Form2's image is unchanged and equals `previous`, so it is kept.
        If previous IsNot Nothing AndAlso previous IsNot Form2.PictureBox1.Image Then previous.Dispose()
    End Sub

    ''' <summary>
    ''' Same as RadioButton1 but for the "characters" folder, whose key matches its folder name.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ListBox1.Items.Clear()
        Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/characters")

        For Each CharFilename As String In CharFiles
            Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/characters/", "")

            ListBox1.Items.Add(a)
        Next CharFilename
        selected = "characters"
    End Sub

    ''' <summary>
    ''' Lists the "items" folder; key and folder name match.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ListBox1.Items.Clear()
        Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/items")

        For Each CharFilename As String In CharFiles
            Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/items/", "")

            ListBox1.Items.Add(a)
        Next CharFilename
        selected = "items"
    End Sub

    ''' <summary>
    ''' Lists the "spellicons" folder but stores the key "spells", which Button2 maps back to
    ''' "spellicons".
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ListBox1.Items.Clear()
        Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/spellicons")

        For Each CharFilename As String In CharFiles
            Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/spellicons/", "")

            ListBox1.Items.Add(a)
        Next CharFilename
        selected = "spells"
    End Sub

    ''' <summary>
    ''' Lists the "animations" folder; key and folder name match.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ListBox1.Items.Clear()
        Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/animations")

        For Each CharFilename As String In CharFiles
            Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/animations/", "")

            ListBox1.Items.Add(a)
        Next CharFilename
        selected = "animations"
    End Sub

    ''' <summary>
    ''' Lists the "paperdolls" folder; key and folder name match.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        ListBox1.Items.Clear()
        Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/paperdolls")

        For Each CharFilename As String In CharFiles
            Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/paperdolls/", "")

            ListBox1.Items.Add(a)
        Next CharFilename
        selected = "paperdolls"
    End Sub

    ''' <summary>
    ''' Lists the "faces" folder; key and folder name match.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        ListBox1.Items.Clear()
        Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/faces")

        For Each CharFilename As String In CharFiles
            Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/faces/", "")

            ListBox1.Items.Add(a)
        Next CharFilename
        selected = "faces"
    End Sub

    ''' <summary>
    ''' Copies a user-picked image into the current category's folder, then rebuilds the list from
    ''' disk so the new file appears.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Without a category there is no folder to add to.
        If selected Is Nothing Then Exit Sub
        Try
            Dim FD As New OpenFileDialog
            ' Only .jpg, .bmp and .png names are offered; the copy keeps whatever extension the
            ' picked file has.
            FD.Filter = "(Image Files)|*.jpg;*.bmp;*.png"
            ' A cancelled dialog adds nothing.
            If FD.ShowDialog() <> DialogResult.OK Then Exit Sub
            Select Case selected
                Case "tileset"
                    ' SafeFileName is the name without its folder, so picking "pics/hero.png"
                    ' copies to ".../tilesets/hero.png". CopyFile without overwrite throws if that
                    ' name already exists, which sends control to the Catch.
                    My.Computer.FileSystem.CopyFile(FD.FileName, Application.StartupPath & "/data files/graphics/tilesets/" & FD.SafeFileName)
                    ' The list is rebuilt from disk instead of adding one entry, so its order
                    ' follows GetFiles again, and any selection is lost.
                    ListBox1.Items.Clear()
                    Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/tilesets")

                    For Each CharFilename As String In CharFiles
                        Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/tilesets/", "")

                        ListBox1.Items.Add(a)
                    Next CharFilename
                Case "characters"
                    My.Computer.FileSystem.CopyFile(FD.FileName, Application.StartupPath & "/data files/graphics/characters/" & FD.SafeFileName)
                    ListBox1.Items.Clear()
                    Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/characters")

                    For Each CharFilename As String In CharFiles
                        Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/characters/", "")

                        ListBox1.Items.Add(a)
                    Next CharFilename
                Case "items"
                    My.Computer.FileSystem.CopyFile(FD.FileName, Application.StartupPath & "/data files/graphics/items/" & FD.SafeFileName)
                    ListBox1.Items.Clear()
                    Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/items")

                    For Each CharFilename As String In CharFiles
                        Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/items/", "")

                        ListBox1.Items.Add(a)
                    Next CharFilename
                Case "spells"
                    My.Computer.FileSystem.CopyFile(FD.FileName, Application.StartupPath & "/data files/graphics/spellicons/" & FD.SafeFileName)
                    ListBox1.Items.Clear()
                    Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/spellicons")

                    For Each CharFilename As String In CharFiles
                        Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/spellicons/", "")

                        ListBox1.Items.Add(a)
                    Next CharFilename
                Case "animations"
                    My.Computer.FileSystem.CopyFile(FD.FileName, Application.StartupPath & "/data files/graphics/animations/" & FD.SafeFileName)
                    ListBox1.Items.Clear()
                    Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/animations")

                    For Each CharFilename As String In CharFiles
                        Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/animations/", "")

                        ListBox1.Items.Add(a)
                    Next CharFilename
                Case "paperdolls"
                    My.Computer.FileSystem.CopyFile(FD.FileName, Application.StartupPath & "/data files/graphics/paperdolls/" & FD.SafeFileName)
                    ListBox1.Items.Clear()
                    Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/paperdolls")

                    For Each CharFilename As String In CharFiles
                        Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/paperdolls/", "")

                        ListBox1.Items.Add(a)
                    Next CharFilename
                Case "faces"
                    My.Computer.FileSystem.CopyFile(FD.FileName, Application.StartupPath & "/data files/graphics/faces/" & FD.SafeFileName)
                    ListBox1.Items.Clear()
                    Dim CharFiles As String() = Directory.GetFiles(Application.StartupPath & "/data files/graphics/faces")

                    For Each CharFilename As String In CharFiles
                        Dim a As String = CharFilename.Replace(Application.StartupPath & "/data files/graphics/faces/", "")

                        ListBox1.Items.Add(a)
                    Next CharFilename
            End Select
            ' Reached only when both the copy and the refill succeeded.
            MsgBox("Added")
        Catch ex As Exception
            ' Every exception lands here, not only a name clash, so its own message is shown.
            MsgBox("Failed to add file! " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the selected file from the folder that the list was filled from, and takes it off the
    ''' list.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Without a picked entry there is no file to delete.
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        Try
            ' The key doubles as the folder name except for two cases. For example, "faces" stays
            ' "faces", while "tileset" becomes "tilesets" and "spells" becomes "spellicons".
            Dim folder As String = selected
            Select Case selected
                Case "tileset"
                    folder = "tilesets"
                Case "spells"
                    folder = "spellicons"
            End Select
            ' The preview holds the file open, so it is let go before the delete.
            Dim preview As Image = PictureBox1.Image
            ' The box is cleared before the image is disposed so it never paints a disposed image.
            PictureBox1.Image = Nothing
            If preview IsNot Nothing Then preview.Dispose()
            ' Deletes by the listed name inside the folder for the current key, which matches
            ' because the list was filled from that same folder.
            File.Delete(Application.StartupPath & "/data files/graphics/" & folder & "/" & ListBox1.Text)
            ' Removal follows the delete, so if the delete throws, the entry stays listed.
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        Catch ex As Exception
            ' Unlike Button1, this message leaves out the exception text.
            MsgBox("Failed to remove file!")
        End Try
    End Sub

End Class
