Imports System.Drawing
Imports System.Drawing.Drawing2D

' The flat theme controls that Form1 and Form2 are laid out with. Each one paints itself with
' GDI+ and has only the members that the designers and the handlers use.
Namespace LantaTo_Patch_Selector

''' <summary>
''' Fills the form: a header band with the title, the body and a border. The forms have no border
''' of their own, so dragging the header moves the form.
''' </summary>
Public Class FormSkin
    Inherits ContainerControl

    Private Const HeaderHeight As Integer = 44
    Private Dragging As Boolean
    Private DragOffset As Point

    Public Property BaseColor As Color = Color.FromArgb(60, 70, 73)
    Public Property BorderColor As Color = Color.FromArgb(53, 58, 60)
    Public Property FlatColor As Color = Color.FromArgb(35, 168, 109)
    Public Property HeaderColor As Color = Color.FromArgb(45, 47, 49)
    Public Property HeaderMaximize As Boolean

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Private Function InHeader(e As MouseEventArgs) As Boolean
        Return e.Button = MouseButtons.Left AndAlso e.Y < HeaderHeight
    End Function

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        Dragging = InHeader(e)
        DragOffset = e.Location
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If Dragging Then
            Dim form As Form = FindForm()
            form.Location = New Point(form.Left + e.X - DragOffset.X, form.Top + e.Y - DragOffset.Y)
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        Dragging = False
    End Sub

    Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
        MyBase.OnMouseDoubleClick(e)
        If HeaderMaximize AndAlso InHeader(e) Then FlatMax.Toggle(FindForm())
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.Clear(BaseColor)
        If BackgroundImage IsNot Nothing Then MyBase.OnPaintBackground(e)
        Using header As New SolidBrush(HeaderColor), accent As New SolidBrush(FlatColor), textBrush As New SolidBrush(Color.White), border As New Pen(BorderColor)
            g.FillRectangle(header, 0, 0, Width, HeaderHeight)
            g.FillRectangle(accent, 0, HeaderHeight - 2, Width, 2)
            g.DrawString(Text, Font, textBrush, New RectangleF(8, 0, Width - 16, HeaderHeight), New StringFormat() With {.LineAlignment = StringAlignment.Center})
            g.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub
End Class

''' <summary>A small painted window button; FlatClose, FlatMax and FlatMini give its glyph and click.</summary>
Public MustInherit Class FlatWindowButton
    Inherits Control

    Public Property BaseColor As Color = Color.FromArgb(168, 35, 35)
    Public Property TextColor As Color = Color.FromArgb(243, 243, 243)

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        Cursor = Cursors.Hand
    End Sub

    Protected MustOverride Sub DrawGlyph(g As Graphics, pen As Pen, r As Rectangle)

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BaseColor)
        Using pen As New Pen(TextColor, 2)
            DrawGlyph(e.Graphics, pen, New Rectangle(5, 5, Width - 10, Height - 10))
        End Using
    End Sub
End Class

Public Class FlatClose
    Inherits FlatWindowButton

    Protected Overrides Sub DrawGlyph(g As Graphics, pen As Pen, r As Rectangle)
        g.DrawLine(pen, r.Left, r.Top, r.Right, r.Bottom)
        g.DrawLine(pen, r.Left, r.Bottom, r.Right, r.Top)
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        FindForm().Close()
    End Sub
End Class

Public Class FlatMax
    Inherits FlatWindowButton

    Private Shared ReadOnly NormalBounds As New Dictionary(Of Form, Rectangle)

    ''' <summary>
    ''' Fills the form's screen with it, or gives it back its bounds. Mono's X11 backend reports a
    ''' maximized window as Normal and then ignores a change to Normal, so the bounds are set here.
    ''' </summary>
    Friend Shared Sub Toggle(form As Form)
        Dim normal As Rectangle
        If NormalBounds.TryGetValue(form, normal) Then
            NormalBounds.Remove(form)
            form.Bounds = normal
        Else
            NormalBounds(form) = form.Bounds
            form.Bounds = Screen.FromControl(form).WorkingArea
        End If
    End Sub

    Protected Overrides Sub DrawGlyph(g As Graphics, pen As Pen, r As Rectangle)
        g.DrawRectangle(pen, r)
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        Toggle(FindForm())
    End Sub
End Class

Public Class FlatMini
    Inherits FlatWindowButton

    Protected Overrides Sub DrawGlyph(g As Graphics, pen As Pen, r As Rectangle)
        g.DrawLine(pen, r.Left, r.Bottom, r.Right, r.Bottom)
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        FindForm().WindowState = FormWindowState.Minimized
    End Sub
End Class

''' <summary>Paints its BackgroundImage (most buttons are only an image), then its BaseColor face and Text.</summary>
Public Class FlatButton
    Inherits Control

    Public Property BaseColor As Color = Color.FromArgb(35, 168, 109)
    Public Property TextColor As Color = Color.FromArgb(243, 243, 243)
    Public Property Rounded As Boolean

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        Using face As New SolidBrush(BaseColor), textBrush As New SolidBrush(TextColor), path As New GraphicsPath()
            If Rounded Then
                Dim d As Integer = Math.Min(10, Math.Min(Width, Height) - 1)
                path.AddArc(0, 0, d, d, 180, 90)
                path.AddArc(Width - d - 1, 0, d, d, 270, 90)
                path.AddArc(Width - d - 1, Height - d - 1, d, d, 0, 90)
                path.AddArc(0, Height - d - 1, d, d, 90, 90)
                path.CloseFigure()
            Else
                path.AddRectangle(ClientRectangle)
            End If
            g.FillPath(face, path)
            g.DrawString(Text, Font, textBrush, ClientRectangle, New StringFormat() With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center})
        End Using
    End Sub
End Class

''' <summary>A ComboBox whose items are drawn by the owner, the highlighted one in HoverColor.</summary>
Public Class FlatComboBox
    Inherits ComboBox

    Public Property HoverColor As Color = Color.FromArgb(35, 168, 109)

    ''' <summary>
    ''' The lists have no DataSource, so their value changes only with the index. The handlers
    ''' handle both events and set a preview's ImageLocation each time, and Mono's PictureBox
    ''' throws when a second load starts before the first ends: a change is told once, by
    ''' SelectedIndexChanged.
    ''' </summary>
    Protected Overrides Sub OnSelectedValueChanged(e As EventArgs)
    End Sub

    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        If e.Index < 0 Then Return
        Dim highlighted As Boolean = (e.State And DrawItemState.Selected) = DrawItemState.Selected
        Using back As New SolidBrush(If(highlighted, HoverColor, BackColor)), textBrush As New SolidBrush(Color.White)
            e.Graphics.FillRectangle(back, e.Bounds)
            e.Graphics.DrawString(GetItemText(Items(e.Index)), Font, textBrush, e.Bounds.X + 4, e.Bounds.Y + 2)
        End Using
    End Sub
End Class

Public Class FlatLabel
    Inherits Label
End Class

''' <summary>A strip at the bottom: a RectColor mark, the Text, and the time when ShowTimeDate is True.</summary>
Public Class FlatStatusBar
    Inherits Control

    Public Property BaseColor As Color = Color.FromArgb(45, 47, 49)
    Public Property TextColor As Color = Color.White
    Public Property RectColor As Color = Color.FromArgb(35, 168, 109)
    Public Property ShowTimeDate As Boolean

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim middle As New StringFormat() With {.LineAlignment = StringAlignment.Center}
        e.Graphics.Clear(BaseColor)
        Using mark As New SolidBrush(RectColor), textBrush As New SolidBrush(TextColor)
            e.Graphics.FillRectangle(mark, 0, 0, 5, Height)
            e.Graphics.DrawString(Text, Font, textBrush, New RectangleF(10, 0, Width - 10, Height), middle)
            If ShowTimeDate Then
                middle.Alignment = StringAlignment.Far
                e.Graphics.DrawString(DateTime.Now.ToString("dd.MM.yyyy - HH:mm"), Font, textBrush, New RectangleF(0, 0, Width - 5, Height), middle)
            End If
        End Using
    End Sub
End Class

''' <summary>A TabControl that paints each tab header with its ImageList image and text, the selected one in ActiveColor.</summary>
Public Class FlatTabControl
    Inherits TabControl

    Public Property BaseColor As Color = Color.FromArgb(60, 70, 73)
    Public Property ActiveColor As Color = Color.FromArgb(35, 168, 109)

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Dim middle As New StringFormat() With {.LineAlignment = StringAlignment.Center}
        g.Clear(BaseColor)
        Using active As New SolidBrush(ActiveColor), textBrush As New SolidBrush(Color.White)
            For i As Integer = 0 To TabCount - 1
                Dim r As Rectangle = GetTabRect(i)
                If i = SelectedIndex Then g.FillRectangle(active, r)
                Dim x As Integer = r.X + 6
                Dim page As TabPage = TabPages(i)
                If ImageList IsNot Nothing AndAlso page.ImageIndex >= 0 AndAlso page.ImageIndex < ImageList.Images.Count Then
                    g.DrawImage(ImageList.Images(page.ImageIndex), x, r.Y + (r.Height - ImageList.ImageSize.Height) \ 2)
                    x += ImageList.ImageSize.Width + 4
                End If
                g.DrawString(page.Text.Trim(), Font, textBrush, New RectangleF(x, r.Y, r.Right - x, r.Height), middle)
            Next
        End Using
    End Sub
End Class

''' <summary>A painted radio button: checking it unchecks the other RadioButtons in the same parent.</summary>
Public Class RadioButton
    Inherits Control

    Public Enum _Options
        Style1
    End Enum

    Private CheckedValue As Boolean
    Private OptionsValue As _Options

    Public Property Options As _Options
        Get
            Return OptionsValue
        End Get
        Set(value As _Options)
            OptionsValue = value
        End Set
    End Property

    Public Property Checked As Boolean
        Get
            Return CheckedValue
        End Get
        Set(value As Boolean)
            CheckedValue = value
            If value AndAlso Parent IsNot Nothing Then
                For Each other As Control In Parent.Controls
                    If other IsNot Me AndAlso TypeOf other Is RadioButton Then CType(other, RadioButton).Checked = False
                Next
            End If
            Invalidate()
        End Set
    End Property

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        Checked = True
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        Dim d As Integer = Height - 6
        g.Clear(BackColor)
        g.SmoothingMode = SmoothingMode.AntiAlias
        Using ring As New Pen(Color.FromArgb(0, 122, 204), 2), dot As New SolidBrush(Color.FromArgb(0, 122, 204)), textBrush As New SolidBrush(Color.FromArgb(53, 58, 60))
            g.DrawEllipse(ring, 3, 3, d, d)
            If Checked Then g.FillEllipse(dot, 7, 7, d - 8, d - 8)
            g.DrawString(Text, Font, textBrush, New RectangleF(d + 10, 0, Width - d - 10, Height), New StringFormat() With {.LineAlignment = StringAlignment.Center})
        End Using
    End Sub
End Class

End Namespace
