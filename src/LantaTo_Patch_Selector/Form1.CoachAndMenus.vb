' Lets the user pick a coach face and a menu theme from two combo boxes, preview each choice, and
' apply it by copying the chosen .cpk package from its own folder under LantaTo Selector into the
' download folder beside the application. Each preview handler maps the combo text to a preview
' image path, and the matching apply button maps the same text to a source package; the two only
' line up while the folder names in the literals equal the item strings. Two further handlers flip
' the lookup-cache flag in sider.ini by text replacement, and a picture click opens a web page.
Namespace LantaTo_Patch_Selector
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on the combo's index and value changes and also whenever the tab control switches tab,
    ''' so the preview is set again on returning to the tab. Each If compares the selected item to a
    ''' literal and, since the names differ, at most one assigns ImageLocation. A selection with no
    ''' branch here, such as Default, which only the apply handler knows, leaves the previous image
    ''' showing.
    ''' </summary>
    Private Sub FlatComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FlatComboBox1.SelectedIndexChanged, FlatComboBox1.SelectedValueChanged, FlatTabControl1.SelectedIndexChanged
        ' Paths are built by plain concatenation onto StartupPath, so each literal must begin with
        ' a backslash. The preview extension differs per coach, jpg for some and png for others,
        ' and must match the file on disk.
        If FlatComboBox1.SelectedItem = "M.Sarri" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\M.Sarri\Preview.png"
        If FlatComboBox1.SelectedItem = "A.Conti" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\A.Conti\Preview.jpg"
        If FlatComboBox1.SelectedItem = "Q.Setien" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Q.Setien\Preview.jpg"
        If FlatComboBox1.SelectedItem = "C.Ancelotti" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\C.Ancelotti\Preview.jpg"
        If FlatComboBox1.SelectedItem = "J.Mourinho" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\J.Mourinho\Preview.jpg"
        If FlatComboBox1.SelectedItem = "J.Klopp" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\J.Klopp\Preview.png"
        If FlatComboBox1.SelectedItem = "Pep Guardiola" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Pep Guardiola\Preview.png"
        If FlatComboBox1.SelectedItem = "Zidane" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Zidane\Preview.png"
        If FlatComboBox1.SelectedItem = "Ernesto Valverde" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Ernesto Valverde\Preview.png"
        If FlatComboBox1.SelectedItem = "Lampard" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Lampard\Preview.png"
        If FlatComboBox1.SelectedItem = "Solskjær" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Solskjær\Preview.png"
        If FlatComboBox1.SelectedItem = "Unai Emery" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Unai Emery\Preview.png"
        If FlatComboBox1.SelectedItem = "Diego Simeone" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Diego Simeone\Preview.png"
        If FlatComboBox1.SelectedItem = "Pochettino" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Pochettino\Preview.png"
        If FlatComboBox1.SelectedItem = "Santo" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Santo\Preview.png"
        If FlatComboBox1.SelectedItem = "Tuchel" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Tuchel\Preview.png"
        If FlatComboBox1.SelectedItem = "lnzaghi" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\lnzaghi\Preview.png"
        If FlatComboBox1.SelectedItem = "Renie Welier" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Renie Welier\Preview.png"
        If FlatComboBox1.SelectedItem = "P.Carteron" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\P.Carteron\Preview.png"
        If FlatComboBox1.SelectedItem = "Erik Ten Hag" Then PictureBox2.ImageLocation = Application.StartupPath + "\LantaTo Selector\ML Coach\Erik Ten Hag\Preview.png"
        ' With nothing selected, forcing index 0 raises SelectedIndexChanged again, which
        ' re-enters this handler and shows the first item's preview. The list must hold at least
        ' one item, since setting index 0 on an empty list throws.
        If FlatComboBox1.SelectedIndex = -1 Then FlatComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Copies the chosen coach's 09LantaTo_MLCoach.cpk onto the same name in download with
    ''' overwrite set to True, so applying another coach replaces it and the last copy wins. If the
    ''' source package is missing, CopyFile throws FileNotFoundException and the success message is
    ''' never reached.
    ''' </summary>
    Private Sub FlatButton3_Click_1(sender As Object, e As EventArgs) Handles FlatButton3.Click
        If FlatComboBox1.SelectedItem = "M.Sarri" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\M.Sarri\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "A.Conti" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\A.Conti\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Q.Setien" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Q.Setien\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "C.Ancelotti" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\C.Ancelotti\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "J.Mourinho" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\J.Mourinho\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "J.Klopp" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\J.Klopp\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Pep Guardiola" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Pep Guardiola\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Zidane" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Zidane\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Ernesto Valverde" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Ernesto Valverde\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Lampard" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Lampard\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Solskjær" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Solskjær\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Unai Emery" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Unai Emery\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)

        If FlatComboBox1.SelectedItem = "Diego Simeone" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Diego Simeone\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Pochettino" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Pochettino\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Santo" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Santo\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Renie Welier" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Renie Welier\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Tuchel" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Tuchel\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "lnzaghi" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\lnzaghi\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "P.Carteron" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\P.Carteron\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        If FlatComboBox1.SelectedItem = "Erik Ten Hag" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Erik Ten Hag\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)

        ' Default is handled like any coach here, copying from its own folder, even though the
        ' preview handler has no branch for it.
        If FlatComboBox1.SelectedItem = "Default" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\ML Coach\Default\09LantaTo_MLCoach.cpk", Application.StartupPath + "\download\09LantaTo_MLCoach.cpk", True)
        ' The message follows the If chain without checking which branch ran; it is skipped only
        ' when a copy throws.
        MessageBox.Show("Successfully Changed Master League Coach Face", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


    ''' <summary>
    ''' Same pattern as the coach preview, for menu themes. Because this handler also listens to the
    ''' tab control's SelectedIndexChanged, one tab switch refreshes both previews.
    ''' </summary>
    Private Sub FlatComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FlatTabControl1.SelectedIndexChanged, FlatComboBox3.SelectedIndexChanged, FlatComboBox3.SelectedValueChanged
        If FlatComboBox3.SelectedItem = "FIFA Style 1" Then PictureBox4.ImageLocation = Application.StartupPath + "\LantaTo Selector\Menus\FIFA Style 1\PREVIEW.png"
        If FlatComboBox3.SelectedItem = "FIFA Style 2" Then PictureBox4.ImageLocation = Application.StartupPath + "\LantaTo Selector\Menus\FIFA Style 2\PREVIEW.png"
        If FlatComboBox3.SelectedItem = "FIFA Style 3" Then PictureBox4.ImageLocation = Application.StartupPath + "\LantaTo Selector\Menus\FIFA Style 3\PREVIEW.png"
        ' As with the coach list, forcing index 0 re-raises the event so the first theme's preview
        ' appears, and needs a non-empty list.
        If FlatComboBox3.SelectedIndex = -1 Then FlatComboBox3.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Each theme writes to the one name 11LantaTo_Menus.cpk in download, so applying a theme
    ''' replaces the previous one.
    ''' </summary>
    Private Sub FlatButton17_Click(sender As Object, e As EventArgs) Handles FlatButton17.Click
        ' Each literal folder name mirrors the combo item text exactly; renaming an item without
        ' renaming its folder makes the copy fail.
        If FlatComboBox3.SelectedItem = "FIFA Style 1" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Menus\FIFA Style 1\11LantaTo_Menus.cpk", Application.StartupPath + "\download\11LantaTo_Menus.cpk", True)
        If FlatComboBox3.SelectedItem = "FIFA Style 2" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Menus\FIFA Style 2\11LantaTo_Menus.cpk", Application.StartupPath + "\download\11LantaTo_Menus.cpk", True)
        If FlatComboBox3.SelectedItem = "FIFA Style 3" Then My.Computer.FileSystem.CopyFile(Application.StartupPath + "\LantaTo Selector\Menus\FIFA Style 3\11LantaTo_Menus.cpk", Application.StartupPath + "\download\11LantaTo_Menus.cpk", True)

        MessageBox.Show("Successfully Changed Menu Theme", "CALROLIA 2017 Professionals Patch Selector 2020", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub

    ''' <summary>
    ''' Turns the lookup cache on by rewriting sider.ini in place; the handler below is its inverse
    ''' and turns it off.
    ''' </summary>
    Private Sub FlatButton44_Click(sender As Object, e As EventArgs)
        ' A missing sider.ini throws FileNotFoundException before anything is written.
        Dim txt As String = IO.File.ReadAllText(Application.StartupPath + "\sider.ini")
        ' Replace matches only this exact text with single spaces around the equals sign, so a
        ' line written with other spacing is left as it was, yet the file is still rewritten.
        ' Every occurrence is replaced, and running this when the flag is already 1 changes
        ' nothing.
        txt = txt.Replace("lookup-cache.enabled = 0", "lookup-cache.enabled = 1")
        ' WriteAllText overwrites the whole file with the edited text, using UTF-8 without a byte
        ' order mark.
        IO.File.WriteAllText(Application.StartupPath + "\sider.ini", txt)
    End Sub

    Private Sub FlatButton43_Click(sender As Object, e As EventArgs)
        Dim txt As String = IO.File.ReadAllText(Application.StartupPath + "\sider.ini")
        ' Only the exact "= 1" text is switched to 0; any other spacing is left alone and the file
        ' is still rewritten.
        txt = txt.Replace("lookup-cache.enabled = 1", "lookup-cache.enabled = 0")
        IO.File.WriteAllText(Application.StartupPath + "\sider.ini", txt)
    End Sub


    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        ' Process.Start with a URL passes it to the system's default handler for web addresses,
        ' normally the browser.
        System.Diagnostics.Process.Start("https://www.patchteam.example/patch-2017-latest-version")
    End Sub
End Class
End Namespace
