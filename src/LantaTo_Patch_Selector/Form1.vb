' Applies patch options picked in a Windows form to a game install below the program's start
' folder. It does this in three ways: copying prepared files from the LantaTo Selector folder over
' game files, deleting directories, or rewriting bytes inside CALROLIA2017.exe. Each button
' handler works alone; the only shared state is the four byte arrays that the executable-patching
' handlers read. Most copy options come in ON/OFF pairs aimed at the same destination, so
' whichever was clicked last decides what is on disk. FlatButton19 and FlatButton5 apply the RLD
' pair to the executable, and FlatButton26 and FlatButton4 apply the RLE pair.
Namespace LantaTo_Patch_Selector
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "CALROLIA2017.exe crowd enable/disable methods"

    ''' <summary>
    ''' ReplaceHexRLD holds the same six bytes as FindHexRLE, and ReplaceHexRLE the same six as
    ''' FindHexRLD, so the two pairs mirror each other. Within each pair the find and replace arrays
    ''' differ only in their first byte. ReadOnly fixes only the array references, not their
    ''' elements, so nothing may write into these arrays without changing every later patch.
    ''' </summary>
    Private Shared ReadOnly FindHexRLD As Byte() = New Byte() {&H68, &H64, &H2E, &H75, &H73, &H6D}

    ''' <summary>
    ''' Written over each matched run, one element per offset, so its length must be at least
    ''' FindHexRLD.Length or the inner copy loop would run past its end.
    ''' </summary>
    Private Shared ReadOnly ReplaceHexRLD As Byte() = New Byte() {&H6E, &H64, &H2E, &H75, &H73, &H6D}

    Private Shared ReadOnly FindHexRLE As Byte() = New Byte() {&H6E, &H64, &H2E, &H75, &H73, &H6D}

    Private Shared ReadOnly ReplaceHexRLE As Byte() = New Byte() {&H68, &H64, &H2E, &H75, &H73, &H6D}

#End Region

#Region "AutoSave StartScreen"
    ''' <summary>
    ''' Each of the twelve choices is tested with its own If rather than ElseIf, but the selected
    ''' item can equal only one string, so at most one branch runs. Eleven choices copy a prepared
    ''' file over the same destination; Custom deletes it instead. If nothing matches, for example
    ''' when no item is selected, no file is touched but the success message is still shown.
    ''' </summary>
    Private Sub FlatButton16_Click(sender As Object, e As EventArgs) Handles FlatButton16.Click
        If FlatComboBox2.SelectedItem = "Manchester United" Then
            ' CopyFile's third argument True overwrites the existing file, so picking a new screen
            ' fully replaces the previous one; a missing source folder throws before the message
            ' box is reached.
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Startscreens\Manchester United\titlePressStart_calrolia.bin", Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin", True)
        End If
        If FlatComboBox2.SelectedItem = "BARCELONA" Then
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Startscreens\BARCELONA\titlePressStart_calrolia.bin", Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin", True)
        End If
        If FlatComboBox2.SelectedItem = "Real Madrid" Then
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Startscreens\Real Madrid\titlePressStart_calrolia.bin", Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin", True)
        End If
        If FlatComboBox2.SelectedItem = "Ronaldinho" Then
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Startscreens\Ronaldinho\titlePressStart_calrolia.bin", Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin", True)
        End If
        If FlatComboBox2.SelectedItem = "VanDijk" Then
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Startscreens\VanDijk\titlePressStart_calrolia.bin", Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin", True)
        End If
        If FlatComboBox2.SelectedItem = "Bayern München" Then
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Startscreens\Bayern München\titlePressStart_calrolia.bin", Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin", True)
        End If
        If FlatComboBox2.SelectedItem = "Juventus" Then
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Startscreens\Juventus\titlePressStart_calrolia.bin", Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin", True)
        End If
        If FlatComboBox2.SelectedItem = "SERIE A" Then
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Startscreens\SERIE A\titlePressStart_calrolia.bin", Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin", True)
        End If
        If FlatComboBox2.SelectedItem = "FIFA20" Then
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Startscreens\FIFA20\titlePressStart_calrolia.bin", Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin", True)
        End If
        If FlatComboBox2.SelectedItem = "Manchester City" Then
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Startscreens\Manchester City\titlePressStart_calrolia.bin", Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin", True)
        End If

        ' The folder name under Startscreens must match the combo text exactly, since the item
        ' text is pasted straight into the source path.
        If FlatComboBox2.SelectedItem = "LantaTo" Then
            My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Startscreens\LantaTo\titlePressStart_calrolia.bin", Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin", True)
        End If
        ' Custom copies nothing; it only removes the current screen file from the patch tree,
        ' leaving the slot empty.
        If FlatComboBox2.SelectedItem = "Custom" Then
            Dim filepath As String
            filepath = Application.StartupPath + "\LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin"
            ' Dir returns an empty string when no file matches, so a length above zero means the
            ' file is there and Kill will not fail on a missing path.
            If Len(Dir(filepath, FileAttribute.Normal)) > 0 Then
                ' Resetting attributes to Normal first clears flags such as read-only, which would
                ' otherwise make Kill throw.
                SetAttr(filepath, FileAttribute.Normal)
                Kill(filepath)
            End If
        End If
        ' Reached after whichever branch ran, so it also appears when Custom found no file to
        ' delete.
        MessageBox.Show("Successfully Changed StartScreen", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

#End Region

#Region "Match Conditions"
    ''' <summary>
    ''' All five Match Conditions buttons overwrite the one file modules\MatchConditions.lua, so a
    ''' time-of-day choice and a rain choice cannot both stay in effect; the last button pressed
    ''' wins.
    ''' </summary>
    Private Sub FlatButton34_Click(sender As Object, e As EventArgs) Handles FlatButton34.Click
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\MISC\Match Conditions\Time\DAY\MatchConditions.lua", Application.StartupPath + "\modules\MatchConditions.lua", True)
        MessageBox.Show("Successfully Applied Changes" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub FlatButton31_Click(sender As Object, e As EventArgs) Handles FlatButton31.Click
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\MISC\Match Conditions\Time\Night\MatchConditions.lua", Application.StartupPath + "\modules\MatchConditions.lua", True)
        MessageBox.Show("Successfully Applied Changes" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Rainy ON and OFF are separate source files, so turning rain off also replaces whatever Day
    ''' or Night file was copied before.
    ''' </summary>
    Private Sub FlatButton38_Click(sender As Object, e As EventArgs) Handles FlatButton38.Click
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\MISC\Match Conditions\Rainy\ON\MatchConditions.lua", Application.StartupPath + "\modules\MatchConditions.lua", True)
        MessageBox.Show("Successfully Applied Changes , You Will Play All Matches On Rainy days" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub FlatButton37_Click(sender As Object, e As EventArgs) Handles FlatButton37.Click
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\MISC\Match Conditions\Rainy\OFF\MatchConditions.lua", Application.StartupPath + "\modules\MatchConditions.lua", True)
        MessageBox.Show("Successfully Disabled Rainy Matches" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Restores the shipped MatchConditions.lua by copying it over whatever choice was made last.
    ''' </summary>
    Private Sub FlatButton35_Click(sender As Object, e As EventArgs) Handles FlatButton35.Click
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\MISC\Match Conditions\Default\MatchConditions.lua", Application.StartupPath + "\modules\MatchConditions.lua", True)
        MessageBox.Show("Successfully Restored Default Settings" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


#End Region

#Region "Stadium Crowd"

    ''' <summary>
    ''' CopyDirectory merges the Stadium Crowd folder into LantaTo Patch, adding files and
    ''' overwriting ones with the same relative path, but it removes nothing already there.
    ''' </summary>
    Private Sub FlatButton14_Click(sender As Object, e As EventArgs) Handles FlatButton14.Click
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\LantaTo Selector\MISC\Stadium Crowd", Application.StartupPath + "\LantaTo Patch\", True)
        MessageBox.Show("Successfully Disabled Stadium Crowd" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
#End Region
#Region "Stadium Crowd And Ultimate Hack Logo"

    ''' <summary>
    ''' Applies the RLD pair to the game executable and, unlike FlatButton5, shows no message
    ''' afterwards.
    ''' </summary>
    Private Sub FlatButton19_Click(sender As Object, e As EventArgs) Handles FlatButton19.Click
        ' The whole executable is held in memory and written back in one piece. Writing fails
        ' while CALROLIA2017.exe is running, because Windows keeps a running program's file open.
        Dim fileContent() As Byte = System.IO.File.ReadAllBytes(Application.StartupPath + "\CALROLIA2017.exe")

        ' Scans every offset, so every place where MatchesFindHexRLD reports a match is patched,
        ' not just the first. The index moves on by one, so bytes just written are tested again on
        ' the next passes.
        For i As Integer = 0 To fileContent.Length - 1
            If Not MatchesFindHexRLD(fileContent, i) Then Continue For
            ' Overwrites the FindHexRLD.Length bytes starting at offset i; with the six-byte
            ' arrays, a match at offset 100 rewrites offsets 100 to 105.
            For x As Integer = 0 To FindHexRLD.Length - 1
                fileContent(i + x) = ReplaceHexRLD(x)
            Next
        Next

        ' Writing replaces the whole executable with the patched buffer, so any match changed
        ' above takes effect only when this write succeeds.
        If System.IO.File.Exists(Application.StartupPath + "\CALROLIA2017.exe") Then
            System.IO.File.WriteAllBytes(Application.StartupPath + "\CALROLIA2017.exe", fileContent)
        End If

    End Sub
#End Region
#Region "Dynamic Camera"
    ''' <summary>
    ''' The whole sider.ini is replaced, not one setting, so every other line in it comes from the
    ''' chosen ON or OFF copy as well.
    ''' </summary>
    Private Sub FlatButton28_Click(sender As Object, e As EventArgs) Handles FlatButton28.Click
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\MISC\Dynamic Camera\ON\sider.ini", Application.StartupPath + "\sider.ini", True)
        MessageBox.Show("Successfully Enabled Dynamic Camera" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Same destination as FlatButton28; the two buttons differ only in which prepared sider.ini
    ''' they copy.
    ''' </summary>
    Private Sub FlatButton27_Click(sender As Object, e As EventArgs) Handles FlatButton27.Click
        My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\MISC\Dynamic Camera\OFF\sider.ini", Application.StartupPath + "\sider.ini", True)
        MessageBox.Show("Successfully Disabled Dynamic Camera" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
#End Region
#Region "RELOAD"
    ''' <summary>
    ''' Because ReplaceHexRLD equals FindHexRLE, runs written by the RLD handlers are the ones this
    ''' RLE pass can find and change back.
    ''' </summary>
    Private Sub FlatButton26_Click(sender As Object, e As EventArgs) Handles FlatButton26.Click
        Dim fileContent() As Byte = System.IO.File.ReadAllBytes(Application.StartupPath + "\CALROLIA2017.exe")

        ' Same scan and overwrite as FlatButton19, but with the RLE pair. Every offset where
        ' MatchesFindHexRLE reports a match gets the first FindHexRLE.Length bytes of ReplaceHexRLE.
        For i As Integer = 0 To fileContent.Length - 1
            If Not MatchesFindHexRLE(fileContent, i) Then Continue For
            ' Writes ReplaceHexRLE over the matched run; with the mirrored arrays this restores
            ' the first byte that the RLD pass changed.
            For x As Integer = 0 To FindHexRLE.Length - 1
                fileContent(i + x) = ReplaceHexRLE(x)
            Next
        Next

        If System.IO.File.Exists(Application.StartupPath + "\CALROLIA2017.exe") Then
            System.IO.File.WriteAllBytes(Application.StartupPath + "\CALROLIA2017.exe", fileContent)
        End If

    End Sub
#End Region
#Region "Animations"
    ''' <summary>
    ''' Deletes two directories under the patch tree, each only if it exists, and shows a message
    ''' for each one deleted. Clicking it can therefore show zero, one or two messages.
    ''' </summary>
    Private Sub FlatButton13_Click(sender As Object, e As EventArgs) Handles FlatButton13.Click
        If My.Computer.FileSystem.DirectoryExists(Application.StartupPath + "\LantaTo Patch\common\bg\model\bg\audi") Then
            My.Computer.FileSystem.DeleteDirectory(Application.StartupPath + "\LantaTo Patch\common\bg\model\bg\audi", FileIO.DeleteDirectoryOption.DeleteAllContents)
            MessageBox.Show("Successfully Enabled Stadium Crowd" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' Checked independently of the first directory, so this one is removed even when audi was
        ' already gone.
        If My.Computer.FileSystem.DirectoryExists(Application.StartupPath + "\LantaTo Patch\common\mob") Then
            My.Computer.FileSystem.DeleteDirectory(Application.StartupPath + "\LantaTo Patch\common\mob", FileIO.DeleteDirectoryOption.DeleteAllContents)
            MessageBox.Show("Successfully Enabled Stadium Crowd" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' Copies one of two BodyStyle folders into download, chosen by the radio buttons. If neither
    ''' is checked nothing is copied, yet the message still shows.
    ''' </summary>
    Private Sub FlatButton21_Click(sender As Object, e As EventArgs) Handles FlatButton21.Click
        If RadioButton2.Checked Then
            My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\LantaTo Selector\MISC\BodyStyle\Default", Application.StartupPath + "\download\", True)
        End If
        ' Tested after RadioButton2 with a separate If, so if both were ever checked this copy
        ' would run second and its files would overwrite those from Default.
        If RadioButton1.Checked Then
            My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\LantaTo Selector\MISC\BodyStyle\CALROLIA18", Application.StartupPath + "\download\", True)
        End If
        ' Shown whatever the radio buttons held, since it sits outside both Ifs.
        MessageBox.Show("Successfully Changed Body Style", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Performs no file operation; the click only shows this message.
    ''' </summary>
    Private Sub FlatButton15_Click(sender As Object, e As EventArgs) Handles FlatButton15.Click
        MessageBox.Show("Successfully Applied Changes", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region
#Region "AntiLag"
    Private Sub FlatButton5_Click(sender As Object, e As EventArgs) Handles FlatButton5.Click
        ' Copies the AntiLag files first. Only then does it apply the same RLD executable patch as
        ' FlatButton19, so the copied files stay in place even if reading or writing CALROLIA2017.exe
        ' throws.
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\LantaTo Selector\MISC\AntiLag\ON", Application.StartupPath + "\download", True)

        Dim fileContent() As Byte = System.IO.File.ReadAllBytes(Application.StartupPath + "\CALROLIA2017.exe")

        ' Identical to the scan in FlatButton19, so clicking FlatButton5 leaves the executable in
        ' the same state as FlatButton19 plus the AntiLag ON files.
        For i As Integer = 0 To fileContent.Length - 1
            If Not MatchesFindHexRLD(fileContent, i) Then Continue For
            For x As Integer = 0 To FindHexRLD.Length - 1
                fileContent(i + x) = ReplaceHexRLD(x)
            Next
        Next

        If System.IO.File.Exists(Application.StartupPath + "\CALROLIA2017.exe") Then
            System.IO.File.WriteAllBytes(Application.StartupPath + "\CALROLIA2017.exe", fileContent)
        End If
        MessageBox.Show("Successfully Disabled Stadium Crowd" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Reverses FlatButton5: copies the AntiLag OFF files into download, then applies the RLE pair
    ''' to the executable. The OFF copy only overwrites files it contains; files that ON added under
    ''' other names stay, because CopyDirectory merges.
    ''' </summary>
    Private Sub FlatButton4_Click(sender As Object, e As EventArgs) Handles FlatButton4.Click
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\LantaTo Selector\MISC\AntiLag\OFF", Application.StartupPath + "\download", True)


        Dim fileContent() As Byte = System.IO.File.ReadAllBytes(Application.StartupPath + "\CALROLIA2017.exe")

        ' Same scan as FlatButton26, so after FlatButton5 this puts back the bytes the RLD pass
        ' changed.
        For i As Integer = 0 To fileContent.Length - 1
            If Not MatchesFindHexRLE(fileContent, i) Then Continue For
            For x As Integer = 0 To FindHexRLE.Length - 1
                fileContent(i + x) = ReplaceHexRLE(x)
            Next
        Next

        If System.IO.File.Exists(Application.StartupPath + "\CALROLIA2017.exe") Then
            System.IO.File.WriteAllBytes(Application.StartupPath + "\CALROLIA2017.exe", fileContent)
        End If
        MessageBox.Show("Successfully Disabled Stadium Crowd" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


#End Region
#Region " Egyptian Stadiums "
    ''' <summary>
    ''' Merges the ON tree into LantaTo Patch with overwrite, replacing any files that share a
    ''' relative path with it.
    ''' </summary>
    Private Sub FlatButton36_Click(sender As Object, e As EventArgs) Handles FlatButton36.Click
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\LantaTo Selector\MISC\Egyptian Stadiums\ON", Application.StartupPath + "\LantaTo Patch", True)

        MessageBox.Show("Successfully Enabled Egyptian Stadiums" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' The OFF tree overwrites only the paths it contains; files from ON that have no counterpart
    ''' in OFF remain in LantaTo Patch.
    ''' </summary>
    Private Sub FlatButton22_Click(sender As Object, e As EventArgs) Handles FlatButton22.Click
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\LantaTo Selector\MISC\Egyptian Stadiums\OFF", Application.StartupPath + "\LantaTo Patch", True)

        MessageBox.Show("Successfully Disabled Egyptian Stadiums" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

#End Region
#Region " EDIT Animation"
    ''' <summary>
    ''' Targets the Interface folder of the animation tree directly, so the EDITAnmi ON folder must
    ''' hold files laid out relative to that folder, not to LantaTo Patch.
    ''' </summary>
    Private Sub FlatButton41_Click(sender As Object, e As EventArgs) Handles FlatButton41.Click
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\LantaTo Selector\MISC\EDITAnmi\ON", Application.StartupPath + "\LantaTo Patch\common\demo\anime\FoxAnim\Interface", True)

        MessageBox.Show("Successfully Enabled Edit Mode Player Animation" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
    ''' <summary>
    ''' Mirrors FlatButton41 with the OFF source and the same destination, so the last of the two
    ''' clicked decides which files are in place.
    ''' </summary>
    Private Sub FlatButton40_Click(sender As Object, e As EventArgs) Handles FlatButton40.Click
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath + "\LantaTo Selector\MISC\EDITAnmi\OFF", Application.StartupPath + "\LantaTo Patch\common\demo\anime\FoxAnim\Interface", True)

        MessageBox.Show("Successfully Disabled Edit Mode Player Animation" + Environment.NewLine + "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

#End Region

End Class
End Namespace
