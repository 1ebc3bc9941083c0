Public Class tomidi
    ''' <summary>
    ''' Shared by both upload buttons, so export copies whichever file was picked last.
    ''' </summary>
    Dim open As New OpenFileDialog
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        open.Title = "OPEN MP3 FILE"
        open.Filter = "Mp3 files(*.mp3) |*.mp3" 'filter files as mp3 only
        open.ShowDialog()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim save As New SaveFileDialog
        save.Filter = "MIDI file(*.mid) |*.mid"
        ' The save dialog always opens first; without a picked file nothing is copied. The dialog
        ' has asked before an existing file is replaced.
        If save.ShowDialog() = DialogResult.OK AndAlso open.FileName <> "" Then
            My.Computer.FileSystem.CopyFile(open.FileName, save.FileName, True)
        End If

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        open.Title = "OPEN WAV FILE"
        open.Filter = "wav files(*.wav) |*.wav" 'filter files as wav only
        open.ShowDialog()

    End Sub
End Class
