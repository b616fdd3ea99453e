''' <summary>The rules that the jobs rest on.</summary>
<TestFixture>
Public Class RuleTests
    Private Const StartScreen As String = "LantaTo Patch\common\menu\general\titlePressStart_tex\titlePressStart_calrolia.bin"

    <SetUp, TearDown>
    Public Sub CleanGame()
        Game.Clean()
    End Sub

    <Test>
    Public Sub ExePatchRewritesARunEndingAtTheLastByteAndReadsPastNoEnd()
        Game.Put("CALROLIA2017.exe", "hd.usm")
        Dim form As Form1 = Game.Open(Of Form1)()
        Game.Click(form.FlatButton19)
        Assert.That(Game.Read("CALROLIA2017.exe"), [Is].EqualTo("nd.usm"))
        Game.Put("CALROLIA2017.exe", "xhd.us")
        Game.Click(form.FlatButton19)
        Assert.That(Game.Read("CALROLIA2017.exe"), [Is].EqualTo("xhd.us"))
    End Sub

    <Test>
    Public Sub CustomStartScreenDeletesTheFileAndDoesNothingWhenItIsAbsent()
        Game.Put(StartScreen)
        Dim form As Form1 = Game.Open(Of Form1)()
        form.FlatComboBox2.SelectedItem = "Custom"
        Assert.That(Game.Click(form.FlatButton16), [Is].EqualTo({"Successfully Changed StartScreen"}))
        Assert.That(Game.Read(StartScreen), [Is].Null)
        Assert.That(Game.Click(form.FlatButton16), [Is].EqualTo({"Successfully Changed StartScreen"}))
    End Sub

    <Test>
    Public Sub ListsWithNothingSelectedFallBackToTheirFirstItemWhenTheTabChanges()
        Dim form As Form1 = Game.Open(Of Form1)()
        form.FlatTabControl1.SelectedIndex = 1
        Assert.That(form.FlatComboBox2.SelectedItem, [Is].EqualTo("LantaTo"))
        Assert.That(form.PictureBox3.ImageLocation, Does.EndWith("\Startscreens\LantaTo\Preview.png"))
        Assert.That(form.PictureBox2.ImageLocation, Does.EndWith("\ML Coach\A.Conti\Preview.jpg"))
        Assert.That(form.PictureBox4.ImageLocation, Does.EndWith("\Menus\FIFA Style 1\PREVIEW.png"))
    End Sub

    <Test>
    Public Sub StadiumCrowdOnWithNeitherFolderShowsNoMessage()
        Assert.That(Game.Click(Game.Open(Of Form1)().FlatButton13), [Is].Empty)
    End Sub

    <Test>
    Public Sub ApplyWithAMissingSourceFileRaisesAndReportsNoSuccess()
        Dim form As Form1 = Game.Open(Of Form1)()
        form.FlatComboBox3.SelectedItem = "FIFA Style 1"
        Dim messages As List(Of String) = Nothing
        Assert.Catch(Of IOException)(Sub() messages = Game.Click(form.FlatButton17))
        Assert.That(messages, [Is].Null)
        Assert.That(Game.Read("download\11LantaTo_Menus.cpk"), [Is].Null)
    End Sub

    <Test>
    Public Sub OneRadioButtonIsCheckedAtATime()
        Dim form As Form1 = Game.Open(Of Form1)()
        Assert.That({form.RadioButton1.Checked, form.RadioButton2.Checked}, [Is].EqualTo({False, True}))
        Game.Click(form.RadioButton1)
        Assert.That({form.RadioButton1.Checked, form.RadioButton2.Checked}, [Is].EqualTo({True, False}))
        Game.Click(form.RadioButton2)
        Assert.That({form.RadioButton1.Checked, form.RadioButton2.Checked}, [Is].EqualTo({False, True}))
    End Sub
End Class
