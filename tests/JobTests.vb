Imports System.Net

''' <summary>One test for each job that a test can see, through Form1 and Form2 as the program joins them.</summary>
<TestFixture>
Public Class JobTests
    Private Const Selector As String = "LantaTo Selector\"
    Private Const Patch As String = "LantaTo Patch\"
    Private Shared ReadOnly Warning As String = Environment.NewLine & "Warning : Don't Close Sider.exe"

    <SetUp, TearDown>
    Public Sub CleanGame()
        Game.Clean()
    End Sub

    <TestCase("/offline", "Offline Mode Selector")>
    <TestCase(Nothing, "Main StartScreen Addons ML Coach Menus Others | Players Body Anti Lag Mode MISC")>
    Public Sub StartOpensTheMainWindowOrWithOfflineTheOfflineSelector(argument As String, tabs As String)
        Dim shown As New List(Of String)
        Dim closer As New Timer() With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                closer.Stop()
                Dim window As Form = Application.OpenForms(0)
                For Each control As TabControl In {"FlatTabControl1", "FlatTabControl2"}.SelectMany(Function(name) window.Controls.Find(name, True))
                    shown.Add(String.Join(" ", control.TabPages.Cast(Of TabPage).Select(Function(page) page.Text.Trim())))
                Next
                window.Close()
            End Sub
        closer.Start()
        Program.Main(If(argument Is Nothing, New String() {}, {argument}))
        Assert.That(String.Join(" | ", shown), [Is].EqualTo(tabs))
    End Sub

    <TestCase("1.0.0.1", "PictureBox8")>
    <TestCase("1.0.0.0" & vbCrLf, "PictureBox9")>
    <TestCase(Nothing, "PictureBox5")>
    Public Sub UpdateCheckShowsTheServedVersionAndItsPicture(served As String, picture As String)
        Const Version As String = "1.0.0.0"
        Dim server As New HttpListener()
        server.Prefixes.Add("http://updates.example:80/")
        If served IsNot Nothing Then
            server.Start()
            Dim answer As New Threading.Thread(
                Sub()
                    Try
                        Dim context As HttpListenerContext = server.GetContext()
                        Dim body As Byte() = Text.Encoding.ASCII.GetBytes(served)
                        context.Response.OutputStream.Write(body, 0, body.Length)
                        context.Response.Close()
                    Catch ex As HttpListenerException
                    End Try
                End Sub) With {.IsBackground = True}
            answer.Start()
        End If
        Try
            Dim form As Form1 = Game.Open(Of Form1)()
            Assert.That(form.FlatLabel5.Text, [Is].EqualTo(Version))
            If served IsNot Nothing Then Assert.That(form.FlatLabel6.Text, [Is].EqualTo(served))
            For Each box As PictureBox In {form.PictureBox5, form.PictureBox8, form.PictureBox9}
                Assert.That(box.Visible, [Is].EqualTo(box.Name = picture), box.Name)
            Next
        Finally
            server.Close()
        End Try
    End Sub

    <Test>
    Public Sub PlayStartsTheGameWhenStartedFromAnotherFolder()
        Game.PutProgram("CALROLIA2017.exe")
        Game.ClickFrom("home", Game.Open(Of Form1)().FlatButton2)
        Assert.That(Game.WaitForStart("home\started.txt"), Does.Contain("CALROLIA2017.exe"))
    End Sub

    <Test>
    Public Sub StartScreenShowsItsPreviewAndIsCopiedIntoThePatch()
        Game.Put(Selector & "Startscreens\BARCELONA\titlePressStart_calrolia.bin")
        Dim form As Form1 = Game.Open(Of Form1)()
        form.FlatComboBox2.SelectedItem = "BARCELONA"
        Assert.That(form.PictureBox3.ImageLocation, [Is].EqualTo(Game.Dir & "\LantaTo Selector\Startscreens\BARCELONA\Preview.png"))
        Assert.That(Game.Click(form.FlatButton16), [Is].EqualTo({"Successfully Changed StartScreen"}))
        Assert.That(Game.Read(Patch & "common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin"), [Is].EqualTo(Selector & "Startscreens\BARCELONA\titlePressStart_calrolia.bin"))
    End Sub

    <Test>
    Public Sub CoachShowsItsPreviewAndIsCopiedIntoDownload()
        Game.Put(Selector & "ML Coach\A.Conti\09LantaTo_MLCoach.cpk")
        Game.Put(Selector & "ML Coach\Tuchel\09LantaTo_MLCoach.cpk")
        Dim form As Form1 = Game.Open(Of Form1)()
        form.FlatComboBox1.SelectedItem = "A.Conti"
        Assert.That(form.PictureBox2.ImageLocation, [Is].EqualTo(Game.Dir & "\LantaTo Selector\ML Coach\A.Conti\Preview.jpg"))
        Assert.That(Game.Click(form.FlatButton3), [Is].EqualTo({"Successfully Changed Master League Coach Face"}))
        Assert.That(Game.Read("download\09LantaTo_MLCoach.cpk"), [Is].EqualTo(Selector & "ML Coach\A.Conti\09LantaTo_MLCoach.cpk"))
        form.FlatComboBox1.SelectedItem = "Tuchel"
        Assert.That(form.PictureBox2.ImageLocation, [Is].EqualTo(Game.Dir & "\LantaTo Selector\ML Coach\Tuchel\Preview.png"))
        Assert.That(Game.Read("download\09LantaTo_MLCoach.cpk"), [Is].EqualTo(Selector & "ML Coach\A.Conti\09LantaTo_MLCoach.cpk"))
    End Sub

    <Test>
    Public Sub MenuThemeShowsItsPreviewAndIsCopiedIntoDownload()
        Game.Put(Selector & "Menus\FIFA Style 2\11LantaTo_Menus.cpk")
        Dim form As Form1 = Game.Open(Of Form1)()
        form.FlatComboBox3.SelectedItem = "FIFA Style 2"
        Assert.That(form.PictureBox4.ImageLocation, [Is].EqualTo(Game.Dir & "\LantaTo Selector\Menus\FIFA Style 2\PREVIEW.png"))
        Assert.That(Game.Click(form.FlatButton17), [Is].EqualTo({"Successfully Changed Menu Theme"}))
        Assert.That(Game.Read("download\11LantaTo_Menus.cpk"), [Is].EqualTo(Selector & "Menus\FIFA Style 2\11LantaTo_Menus.cpk"))
    End Sub

    <Test>
    Public Sub PlayersBodyOfTheCheckedStyleIsMergedIntoDownload()
        Game.Put(Selector & "MISC\BodyStyle\CALROLIA18\body.cpk")
        Game.Put(Selector & "MISC\BodyStyle\Default\body.cpk")
        Dim form As Form1 = Game.Open(Of Form1)()
        Game.Click(form.RadioButton1)
        Assert.That(Game.Click(form.FlatButton21), [Is].EqualTo({"Successfully Changed Body Style"}))
        Assert.That(Game.Read("download\body.cpk"), [Is].EqualTo(Selector & "MISC\BodyStyle\CALROLIA18\body.cpk"))
    End Sub

    <Test>
    Public Sub AntiLagMergesItsFilesAndPatchesTheGame()
        Game.Put(Selector & "MISC\AntiLag\ON\antilag.cpk")
        Game.Put(Selector & "MISC\AntiLag\OFF\antilag.cpk")
        Game.Put("CALROLIA2017.exe", "movie hd.usm")
        Dim form As Form1 = Game.Open(Of Form1)()
        Assert.That(Game.Click(form.FlatButton5), [Is].EqualTo({"Successfully Disabled Stadium Crowd" & Warning}))
        Assert.That(Game.Read("download\antilag.cpk"), [Is].EqualTo(Selector & "MISC\AntiLag\ON\antilag.cpk"))
        Assert.That(Game.Read("CALROLIA2017.exe"), [Is].EqualTo("movie nd.usm"))
        Assert.That(Game.Click(form.FlatButton4), [Is].EqualTo({"Successfully Disabled Stadium Crowd" & Warning}))
        Assert.That(Game.Read("download\antilag.cpk"), [Is].EqualTo(Selector & "MISC\AntiLag\OFF\antilag.cpk"))
        Assert.That(Game.Read("CALROLIA2017.exe"), [Is].EqualTo("movie hd.usm"))
    End Sub

    <TestCase("FlatButton36", "ON", "Successfully Enabled Egyptian Stadiums")>
    <TestCase("FlatButton22", "OFF", "Successfully Disabled Egyptian Stadiums")>
    Public Sub EgyptianStadiumsAreMergedIntoThePatch(button As String, folder As String, message As String)
        Game.Put(Selector & "MISC\Egyptian Stadiums\" & folder & "\common\stadium.bin")
        Assert.That(Game.Click(Game.Open(Of Form1)().Controls.Find(button, True)(0)), [Is].EqualTo({message & Warning}))
        Assert.That(Game.Read(Patch & "common\stadium.bin"), [Is].EqualTo(Selector & "MISC\Egyptian Stadiums\" & folder & "\common\stadium.bin"))
    End Sub

    <TestCase("FlatButton41", "ON", "Successfully Enabled Edit Mode Player Animation")>
    <TestCase("FlatButton40", "OFF", "Successfully Disabled Edit Mode Player Animation")>
    Public Sub EditModeAnimationIsMergedIntoTheInterfaceFolder(button As String, folder As String, message As String)
        Game.Put(Selector & "MISC\EDITAnmi\" & folder & "\anim.fox2")
        Assert.That(Game.Click(Game.Open(Of Form1)().Controls.Find(button, True)(0)), [Is].EqualTo({message & Warning}))
        Assert.That(Game.Read(Patch & "common\demo\anime\FoxAnim\Interface\anim.fox2"), [Is].EqualTo(Selector & "MISC\EDITAnmi\" & folder & "\anim.fox2"))
    End Sub

    <TestCase("FlatButton34", "Time\DAY", "Successfully Applied Changes")>
    <TestCase("FlatButton31", "Time\Night", "Successfully Applied Changes")>
    <TestCase("FlatButton38", "Rainy\ON", "Successfully Applied Changes , You Will Play All Matches On Rainy days")>
    <TestCase("FlatButton37", "Rainy\OFF", "Successfully Disabled Rainy Matches")>
    <TestCase("FlatButton35", "Default", "Successfully Restored Default Settings")>
    Public Sub MatchConditionsAreCopiedIntoModules(button As String, folder As String, message As String)
        Game.Put(Selector & "MISC\Match Conditions\" & folder & "\MatchConditions.lua")
        Assert.That(Game.Click(Game.Open(Of Form1)().Controls.Find(button, True)(0)), [Is].EqualTo({message & Warning}))
        Assert.That(Game.Read("modules\MatchConditions.lua"), [Is].EqualTo(Selector & "MISC\Match Conditions\" & folder & "\MatchConditions.lua"))
    End Sub

    <Test>
    Public Sub StadiumCrowdOffMergesTheCrowdFoldersAndOnDeletesThem()
        Game.Put(Selector & "MISC\Stadium Crowd\common\bg\model\bg\audi\crowd.bin")
        Game.Put(Selector & "MISC\Stadium Crowd\common\mob\crowd.bin")
        Dim form As Form1 = Game.Open(Of Form1)()
        Assert.That(Game.Click(form.FlatButton14), [Is].EqualTo({"Successfully Disabled Stadium Crowd" & Warning}))
        Assert.That(Game.Read(Patch & "common\mob\crowd.bin"), [Is].Not.Null)
        Assert.That(Game.Click(form.FlatButton13), [Is].EqualTo({"Successfully Enabled Stadium Crowd" & Warning, "Successfully Enabled Stadium Crowd" & Warning}))
        Assert.That(Directory.Exists(Game.PathOf(Patch & "common\bg\model\bg\audi")), [Is].False)
        Assert.That(Directory.Exists(Game.PathOf(Patch & "common\mob")), [Is].False)
    End Sub

    <Test>
    Public Sub ExePatchOffRewritesEveryRunAndOnGivesBackTheFirstBytes()
        Dim original As String = "hd.usm, hd.usm and hd.usm"
        Game.Put("CALROLIA2017.exe", original)
        Dim form As Form1 = Game.Open(Of Form1)()
        Assert.That(Game.Click(form.FlatButton19), [Is].Empty)
        Assert.That(Game.Read("CALROLIA2017.exe"), [Is].EqualTo("nd.usm, nd.usm and nd.usm"))
        Assert.That(Game.Click(form.FlatButton26), [Is].Empty)
        Assert.That(Game.Read("CALROLIA2017.exe"), [Is].EqualTo(original))
    End Sub

    <TestCase("FlatButton28", "ON", "Successfully Enabled Dynamic Camera")>
    <TestCase("FlatButton27", "OFF", "Successfully Disabled Dynamic Camera")>
    Public Sub DynamicCameraReplacesSiderIni(button As String, folder As String, message As String)
        Game.Put("sider.ini")
        Game.Put(Selector & "MISC\Dynamic Camera\" & folder & "\sider.ini")
        Assert.That(Game.Click(Game.Open(Of Form1)().Controls.Find(button, True)(0)), [Is].EqualTo({message & Warning}))
        Assert.That(Game.Read("sider.ini"), [Is].EqualTo(Selector & "MISC\Dynamic Camera\" & folder & "\sider.ini"))
    End Sub

    <Test>
    Public Sub ApplyTellsThatTheChangesAreApplied()
        Assert.That(Game.Click(Game.Open(Of Form1)().FlatButton15), [Is].EqualTo({"Successfully Applied Changes"}))
    End Sub

    <Test>
    Public Sub OptionFileIsCopiedIntoTheSaveFolder()
        Game.Put(Selector & "Modes\Option File\EDIT00000000")
        Assert.That(Game.Click(Game.Open(Of Form1)().FlatButton11), [Is].EqualTo({"Successfully Installed Optionfile"}))
        Dim save As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "KONAMI/Pro Evolution Soccer 2017/save/EDIT00000000")
        Assert.That(IO.File.ReadAllText(save), [Is].EqualTo(Selector & "Modes\Option File\EDIT00000000"))
    End Sub

    <Test>
    Public Sub DpFileListGeneratorIsStarted()
        Game.PutProgram(Selector & "Tools\DpFileListGenerator\CALROLIA 2017 - DpFileList Generator by Jordan.exe")
        Game.Click(Game.Open(Of Form1)().FlatButton8)
        Assert.That(Game.WaitForStart(), Does.Contain("DpFileList Generator by Jordan.exe"))
    End Sub

    <Test>
    Public Sub WindowButtonsAndHeaderDragMinimizeMaximizeMoveAndClose()
        ' Not shown: with no window manager under Xvfb, X11 would keep the window as it is.
        Dim form As New Form1()
        Game.Click(form.FlatMini1)
        Assert.That(form.WindowState, [Is].EqualTo(FormWindowState.Minimized))
        form.WindowState = FormWindowState.Normal
        Dim start As Drawing.Rectangle = form.Bounds
        Game.Click(form.FlatMax1)
        Assert.That(form.Bounds, [Is].EqualTo(Screen.FromControl(form).WorkingArea))
        Game.Click(form.FlatMax1)
        Assert.That(form.Bounds, [Is].EqualTo(start))
        Game.Raise(form.FormSkin1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 100, 10, 0))
        Game.Raise(form.FormSkin1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 130, 25, 0))
        Game.Raise(form.FormSkin1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 130, 25, 0))
        Assert.That(form.Location, [Is].EqualTo(New Drawing.Point(start.X + 30, start.Y + 15)))
        Game.Click(form.FlatClose1)
        Assert.That(form.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub OfflineModeIsMergedIntoTheGameFolderAndTheWindowCloses()
        Game.Put(Selector & "Modes\Offline\Original\offline.ini")
        Dim form As Form2 = Game.Open(Of Form2)()
        Assert.That(Game.Click(form.FlatButton3), [Is].EqualTo({"Successfully Switched To Offline Mode"}))
        Assert.That(Game.Read("offline.ini"), [Is].EqualTo(Selector & "Modes\Offline\Original\offline.ini"))
        Game.Click(form.FlatClose1)
        Assert.That(form.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub OfflineSelectorRunsTheGameWhenStartedFromAnotherFolder()
        Game.PutProgram("CALROLIA2017.exe")
        Game.ClickFrom("home", Game.Open(Of Form2)().FlatButton4)
        Assert.That(Game.WaitForStart("home\started.txt"), Does.Contain("CALROLIA2017.exe"))
    End Sub
End Class
