' Declares the form's controls as event-bound fields, builds them through InitializeComponent when
' the form is constructed, and releases the designer's component container when the form is
' disposed. Construction must run before any handler reads these fields.
Namespace LantaTo_Patch_Selector
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field is Nothing until assigned; assigning a control attaches any
    ''' Handles-bound handlers for that field and detaches them from the previous instance.
    ''' </summary>
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents FlatButton4 As FlatButton
    Friend WithEvents FlatButton5 As FlatButton
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents FlatButton40 As FlatButton
    Friend WithEvents FlatButton41 As FlatButton
    Friend WithEvents FlatButton42 As FlatButton
    Friend WithEvents FlatButton22 As FlatButton
    Friend WithEvents FlatButton36 As FlatButton
    Friend WithEvents FlatButton39 As FlatButton
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents FlatButton3 As FlatButton
    Friend WithEvents FlatComboBox1 As FlatComboBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents FlatButton17 As FlatButton
    Friend WithEvents FlatComboBox3 As FlatComboBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents FlatLabel3 As FlatLabel
    Friend WithEvents FlatLabel4 As FlatLabel
    Friend WithEvents FlatLabel5 As FlatLabel
    Friend WithEvents FlatLabel6 As FlatLabel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents FlatButton1 As FlatButton

    ''' <summary>
    ''' InitializeComponent has to run here, because until it does every control field above is
    ''' still Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components
            ' must not be touched. The Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base Form still releases its window handle and child
            ' controls even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
