Imports System.Reflection
Imports System.Runtime.ExceptionServices

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' The game folder of a test run. tests/run copies the console runner there and starts it from
''' there, so that Application.StartupPath and the current directory are that folder, as for the
''' program in a game's folder. Each test lays in it the files that it needs.
''' </summary>
Public Module Game
    Public ReadOnly Dir As String = Application.StartupPath

    Public Function PathOf(name As String) As String
        Return Path.Combine(Dir, name.Replace("\", "/"))
    End Function

    Public Sub Put(name As String, Optional text As String = "")
        Dim file As String = PathOf(name)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, If(text = "", name, text))
    End Sub

    ''' <summary>The text of a file of the game folder, or Nothing where there is none.</summary>
    Public Function Read(name As String) As String
        Return If(IO.File.Exists(PathOf(name)), IO.File.ReadAllText(PathOf(name)), Nothing)
    End Function

    ''' <summary>A shell script that writes its own name into started.txt of the current directory.</summary>
    Public Sub PutProgram(name As String)
        Put(name, "#!/bin/sh" & vbLf & "echo ""$0"" >> started.txt" & vbLf)
        Process.Start("chmod", "+x """ & PathOf(name) & """").WaitForExit()
    End Sub

    Public Function WaitForStart(Optional name As String = "started.txt") As String
        For i As Integer = 1 To 100
            If Read(name) IsNot Nothing Then Return Read(name)
            Threading.Thread.Sleep(100)
        Next
        Return Nothing
    End Function

    Public Sub Clean()
        For Each name As String In {"LantaTo Selector", "LantaTo Patch", "download", "modules", "home"}
            If Directory.Exists(PathOf(name)) Then Directory.Delete(PathOf(name), True)
        Next
        For Each name As String In {"CALROLIA2017.exe", "started.txt", "sider.ini", "offline.ini"}
            IO.File.Delete(PathOf(name))
        Next
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
    End Sub

    Public Function Open(Of T As {Form, New})() As T
        Dim form As New T()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Calls a control's On... method, as Windows Forms does for a user's mouse.</summary>
    Public Sub Raise(control As Control, method As String, e As EventArgs)
        Try
            control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
        Catch ex As TargetInvocationException
            ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ''' <summary>Clicks a control with a folder of the game folder as the current directory, as from a shortcut.</summary>
    Public Sub ClickFrom(folder As String, control As Control)
        Directory.CreateDirectory(PathOf(folder))
        Environment.CurrentDirectory = PathOf(folder)
        Try
            Click(control)
        Finally
            Environment.CurrentDirectory = Dir
        End Try
    End Sub

    ''' <summary>Clicks a control, and returns the text of each message box shown meanwhile, after pressing its OK.</summary>
    Public Function Click(control As Control) As List(Of String)
        Dim messages As New List(Of String)
        Dim closed As New HashSet(Of Form)
        Dim closer As New Timer() With {.Interval = 20}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                    Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing AndAlso closed.Add(box) Then
                        messages.Add(CStr(text.GetValue(box)))
                        box.DialogResult = DialogResult.OK
                    End If
                Next
            End Sub
        closer.Start()
        Try
            Raise(control, "OnClick", EventArgs.Empty)
        Finally
            closer.Stop()
        End Try
        Return messages
    End Function
End Module
