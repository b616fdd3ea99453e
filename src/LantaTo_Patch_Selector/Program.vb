Namespace LantaTo_Patch_Selector
Module Program
    ''' <summary>
    ''' Opens the patch selector, or the Offline Mode Selector when started with /offline.
    ''' </summary>
    Public Sub Main(ByVal args As String())
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        If args.Length > 0 AndAlso args(0) = "/offline" Then
            Application.Run(New Form2())
        Else
            Application.Run(New Form1())
        End If
    End Sub
End Module
End Namespace
