' Runs the selector's main form. On load it shows the local product version, then fetches a
' version text over HTTP and picks an indicator picture by comparing the two numerically. Button
' and link handlers start helper executables under the startup folder or open web pages, and one
' copies an option file into the game's save folder under Documents. The start-screen combo box
' maps each listed name to a Preview.png path for PictureBox3. Two shared helpers test whether a
' byte pattern field occurs at a given offset of a byte array.
Option Explicit On
Imports System.Net
Imports System.IO


Namespace LantaTo_Patch_Selector
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any exception from the request, the read, the ping or a served text that is no version
    ''' lands in the Catch block and shows PictureBox5 instead of a version indicator.
    ''' </summary>
    Public Sub checkforupdates()


        Try
            Dim request As HttpWebRequest = WebRequest.Create("http://updates.example/PATCH2017.txt")
            Dim response As HttpWebResponse = request.GetResponse()
            Dim strm As StreamReader = New StreamReader(response.GetResponseStream)
            ' The whole response body is taken as the version text. It is trimmed only where it is
            ' parsed, so a trailing line break in the served file does not break the comparison.
            Dim webversion As String = strm.ReadToEnd
            strm.Close()
            response.Close()
            Dim appversion As String = Application.ProductVersion
            ' Both labels are filled before the ping and the parse, so the two version texts stay
            ' visible even when a later step throws and PictureBox5 is shown.
            FlatLabel5.Text = appversion
            FlatLabel6.Text = webversion
            ' The indicators show only when this ping succeeds. The versions are compared by their
            ' numbers, and if the web version is below the local one, neither picture is shown.
            If My.Computer.Network.Ping("www.google.com") Then
                ' Version compares component by component as numbers, so a served "1.10" counts as
                ' newer than a local "1.9", which a plain string comparison would rank the other
                ' way.
                If Version.Parse(webversion.Trim()) > Version.Parse(appversion) Then
                    PictureBox8.Show()
                ElseIf Version.Parse(webversion.Trim()) = Version.Parse(appversion) Then
                    PictureBox9.Show()
                End If
            End If
        Catch ex As Exception
            PictureBox5.Show()
        End Try

    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting the label before the check keeps the local version on screen even if the request
        ' fails before checkforupdates writes it again.
        FlatLabel5.Text = Application.ProductVersion
        checkforupdates()
    End Sub

    ''' <summary>
    ''' Returns True only when every byte of FindHexRLD equals the bytes of sequence starting at
    ''' position. The bounds test comes first so the loop never indexes past the array. With a
    ''' 4-byte pattern and a 10-byte sequence, position 7 gives 11 &gt; 10 and returns False, while
    ''' position 6 compares indices 6 through 9.
    ''' </summary>
    Private Shared Function MatchesFindHexRLD(ByVal sequence As Byte(), ByVal position As Integer) As Boolean
        If position + FindHexRLD.Length > sequence.Length Then
            Return False
        End If
        For i As Integer = 0 To FindHexRLD.Length - 1
            If Not FindHexRLD(i) = sequence(position + i) Then
                Return False
            End If
        Next i
        Return True
    End Function
    ''' <summary>
    ''' Same test as MatchesFindHexRLD but against the FindHexRLE pattern. The early bounds check
    ''' keeps position + i inside sequence.
    ''' </summary>
    Private Shared Function MatchesFindHexRLE(ByVal sequence As Byte(), ByVal position As Integer) As Boolean
        If position + FindHexRLE.Length > sequence.Length Then
            Return False
        End If
        For i As Integer = 0 To FindHexRLE.Length - 1
            If Not FindHexRLE(i) = sequence(position + i) Then
                Return False
            End If
        Next i
        Return True
    End Function
    Private Sub FlatButton2_Click(sender As Object, e As EventArgs) Handles FlatButton2.Click
        ' The path is built from Application.StartupPath, so the launched program must sit beside
        ' this executable and not merely in the current working directory.
        System.Diagnostics.Process.Start(Application.StartupPath & "\CALROLIA2017.exe")
    End Sub

    Private Sub FlatButton3_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start(Application.StartupPath & "\Settings.exe")
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Passing a URL to Process.Start opens it with the system's default handler for that
        ' scheme.
        System.Diagnostics.Process.Start("http://patchsite.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://patchsite.example")
    End Sub

    Private Sub FlatButton10_Click(sender As Object, e As EventArgs) Handles FlatButton10.Click
        System.Diagnostics.Process.Start("https://www.facebook.com/examplepatchteam")
    End Sub

    Private Sub FlatTabControl1_Click(sender As Object, e As EventArgs) Handles FlatTabControl1.Click
        ' Background mode returns at once, so the tab click is not held up while the sound plays.
        My.Computer.Audio.Play(My.Resources.ButtonSound, AudioPlayMode.Background)
    End Sub

    Private Sub FlatButton9_Click(sender As Object, e As EventArgs) Handles FlatButton9.Click
        System.Diagnostics.Process.Start("https://www.facebook.com/groups/examplepatchgroup/")
    End Sub

    Private Sub FlatButton8_Click(sender As Object, e As EventArgs) Handles FlatButton8.Click
        System.Diagnostics.Process.Start(Application.StartupPath & "\LantaTo Selector\Tools\DpFileListGenerator\CALROLIA 2017 - DpFileList Generator by Jordan.exe")

    End Sub
    Private Sub FlatButton11_Click(sender As Object, e As EventArgs) Handles FlatButton11.Click


        Dim documents As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        ' The True argument overwrites any existing file of that name in the save folder. The
        ' success message below appears only if the copy returns without throwing.
        My.Computer.FileSystem.CopyFile(Application.StartupPath & "\LantaTo Selector\Modes\Option File\EDIT00000000", documents & "\KONAMI\Pro Evolution Soccer 2017\save\EDIT00000000", True)

        MessageBox.Show("Successfully Installed Optionfile", _
                        "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' One handler serves tab changes, index changes and value changes, so the preview is refreshed
    ''' from whatever item is current after any of them.
    ''' </summary>
    Private Sub FlatComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FlatTabControl1.SelectedIndexChanged, FlatComboBox2.SelectedIndexChanged, FlatComboBox2.SelectedValueChanged

        ' The checks are independent Ifs. An item that matches none of these names leaves
        ' PictureBox3 showing its previous image.
        If FlatComboBox2.SelectedItem = "Manchester United" Then
            PictureBox3.ImageLocation = Application.StartupPath & "\LantaTo Selector\Startscreens\Manchester United\Preview.png"
        End If
        If FlatComboBox2.SelectedItem = "BARCELONA" Then
            PictureBox3.ImageLocation = Application.StartupPath & "\LantaTo Selector\Startscreens\BARCELONA\Preview.png"
        End If
        If FlatComboBox2.SelectedItem = "Real Madrid" Then
            PictureBox3.ImageLocation = Application.StartupPath & "\LantaTo Selector\Startscreens\Real Madrid\Preview.png"
        End If
        If FlatComboBox2.SelectedItem = "Ronaldinho" Then
            PictureBox3.ImageLocation = Application.StartupPath & "\LantaTo Selector\Startscreens\Ronaldinho\Preview.png"
        End If
        If FlatComboBox2.SelectedItem = "VanDijk" Then
            PictureBox3.ImageLocation = Application.StartupPath & "\LantaTo Selector\Startscreens\VanDijk\Preview.png"
        End If
        If FlatComboBox2.SelectedItem = "Bayern München" Then
            PictureBox3.ImageLocation = Application.StartupPath & "\LantaTo Selector\Startscreens\Bayern München\Preview.png"
        End If
        If FlatComboBox2.SelectedItem = "Juventus" Then
            PictureBox3.ImageLocation = Application.StartupPath & "\LantaTo Selector\Startscreens\Juventus\Preview.png"
        End If
        If FlatComboBox2.SelectedItem = "SERIE A" Then
            PictureBox3.ImageLocation = Application.StartupPath & "\LantaTo Selector\Startscreens\SERIE A\Preview.png"
        End If
        If FlatComboBox2.SelectedItem = "FIFA20" Then
            PictureBox3.ImageLocation = Application.StartupPath & "\LantaTo Selector\Startscreens\FIFA20\Preview.png"
        End If
        If FlatComboBox2.SelectedItem = "Manchester City" Then
            PictureBox3.ImageLocation = Application.StartupPath & "\LantaTo Selector\Startscreens\Manchester City\Preview.png"
        End If
        If FlatComboBox2.SelectedItem = "LantaTo" Then
            PictureBox3.ImageLocation = Application.StartupPath & "\LantaTo Selector\Startscreens\LantaTo\Preview.png"
        End If

        ' With nothing selected, choosing index 0 raises SelectedIndexChanged again, which
        ' re-enters this handler and loads the first item's preview.
        If FlatComboBox2.SelectedIndex = -1 Then
            FlatComboBox2.SelectedIndex = 0
        End If

    End Sub
End Class
End Namespace
