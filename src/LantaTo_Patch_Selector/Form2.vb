Namespace LantaTo_Patch_Selector
Public Class Form2
    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Copies the offline Original folder straight into the startup folder, so this button switches
    ''' the files the game runs from.
    ''' </summary>
    Private Sub FlatButton3_Click(sender As Object, e As EventArgs) Handles FlatButton3.Click
        ' True overwrites same-named files in the game folder; the success message appears only if
        ' copying doesn't throw.
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath & "\LantaTo Selector\Modes\Offline\Original", Application.StartupPath, True)
        MessageBox.Show("Successfully Switched To Offline Mode", "LantaTo Patch Selector 2017", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' One handler serves both buttons; Background play returns at once, and a new hover cuts off
    ''' any sound still playing.
    ''' </summary>
    Private Sub FlatButton4_MouseHover(sender As Object, e As EventArgs) Handles FlatButton4.MouseHover, FlatButton3.MouseHover
        My.Computer.Audio.Play(My.Resources.ButtonSound, AudioPlayMode.Background)
    End Sub

    Private Sub FlatButton4_Click(sender As Object, e As EventArgs) Handles FlatButton4.Click
        ' Runs from the same startup folder that FlatButton3 copies into, so it starts with
        ' whichever mode files were copied last.
        Process.Start(Application.StartupPath & "\CALROLIA2017.exe")
    End Sub

End Class
End Namespace
