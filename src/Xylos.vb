''' <summary>
''' The controls of the program's own theme that the main window is built from: white pages,
''' grey text (124, 133, 142) in Segoe UI, and a dark tab list on the left.
''' </summary>
Friend NotInheritable Class XylosColors

    Public Shared ReadOnly Text As Color = Color.FromArgb(124, 133, 142)
    Public Shared ReadOnly Border As Color = Color.FromArgb(227, 230, 233)
    Public Shared ReadOnly TabList As Color = Color.FromArgb(40, 44, 52)
    Public Shared ReadOnly TabSelected As Color = Color.FromArgb(50, 56, 66)
    Public Shared ReadOnly Accent As Color = Color.FromArgb(32, 160, 222)

End Class

''' <summary>
''' A TabControl that draws its tab list on the left itself, each tab with its ImageList icon and
''' its Text. A page with a Tag is a section header: it is drawn as a caption and cannot be
''' selected.
''' </summary>
Public Class XylosTabControl
    Inherits TabControl

    ''' <summary>
    ''' Whether the first section header gets the dividing line that the other headers get.
    ''' </summary>
    Public Property FirstHeaderBorder As Boolean

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        Font = New Font("Segoe UI", 9.0!)
    End Sub

    ''' <summary>
    ''' A click or key that would select a header is cancelled, so the selection stays where it was.
    ''' </summary>
    Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
        If e.TabPage IsNot Nothing AndAlso e.TabPage.Tag IsNot Nothing Then e.Cancel = True
        MyBase.OnSelecting(e)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.Clear(Color.White)
        Dim list As New Rectangle(0, 0, ItemSize.Height + 4, Height)
        Using back As New SolidBrush(XylosColors.TabList)
            g.FillRectangle(back, list)
        End Using
        Dim firstHeader As Boolean = True
        For i As Integer = 0 To TabCount - 1
            Dim page As TabPage = TabPages(i)
            Dim r As Rectangle = GetTabRect(i)
            If page.Tag IsNot Nothing Then
                If FirstHeaderBorder OrElse Not firstHeader Then
                    Using line As New Pen(XylosColors.TabSelected)
                        g.DrawLine(line, r.Left + 10, r.Top + 4, r.Right - 10, r.Top + 4)
                    End Using
                End If
                firstHeader = False
                Using caption As New Font("Segoe UI", 7.5!, FontStyle.Bold)
                    TextRenderer.DrawText(g, page.Text.ToUpper(), caption, New Rectangle(r.Left + 14, r.Top + 8, r.Width - 14, r.Height - 8), XylosColors.Text, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
                End Using
            Else
                Dim selected As Boolean = (i = SelectedIndex)
                If selected Then
                    Using fill As New SolidBrush(XylosColors.TabSelected), accent As New SolidBrush(XylosColors.Accent)
                        g.FillRectangle(fill, r)
                        g.FillRectangle(accent, r.Left, r.Top, 3, r.Height)
                    End Using
                End If
                If ImageList IsNot Nothing AndAlso page.ImageIndex >= 0 AndAlso page.ImageIndex < ImageList.Images.Count Then
                    g.DrawImage(ImageList.Images(page.ImageIndex), r.Left + 16, r.Top + (r.Height - 16) \ 2, 16, 16)
                End If
                TextRenderer.DrawText(g, page.Text, Font, New Rectangle(r.Left + 44, r.Top, r.Width - 44, r.Height), If(selected, Color.White, XylosColors.Text), TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.NoPrefix)
            End If
        Next
    End Sub

End Class

''' <summary>
''' A flat button that draws its Text centred. When EnabledCalc is False it is drawn greyed and
''' raises no Click.
''' </summary>
Public Class XylosButton
    Inherits Control

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        Font = New Font("Segoe UI", 9.0!)
        ForeColor = XylosColors.Text
        BackColor = Color.White
        Cursor = Cursors.Hand
    End Sub

    Public Property EnabledCalc As Boolean
        Get
            Return Enabled
        End Get
        Set(value As Boolean)
            Enabled = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Using line As New Pen(XylosColors.Border)
            e.Graphics.DrawRectangle(line, 0, 0, Width - 1, Height - 1)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, XylosColors.Border), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub

End Class

''' <summary>
''' A TextBox inside a thin border. Text and the box's settings reach the inner TextBox.
''' </summary>
Public Class XylosTextBox
    Inherits Control

    Private ReadOnly Box As New TextBox With {.BorderStyle = BorderStyle.None, .BackColor = Color.White}

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        Font = New Font("Segoe UI", 9.0!)
        ForeColor = XylosColors.Text
        BackColor = Color.White
        Controls.Add(Box)
    End Sub

    Public Overrides Property Text As String
        Get
            Return Box.Text
        End Get
        Set(value As String)
            Box.Text = value
        End Set
    End Property

    Public Property MaxLength As Integer
        Get
            Return Box.MaxLength
        End Get
        Set(value As Integer)
            Box.MaxLength = value
        End Set
    End Property

    Public Property MultiLine As Boolean
        Get
            Return Box.Multiline
        End Get
        Set(value As Boolean)
            Box.Multiline = value
            OnResize(EventArgs.Empty)
        End Set
    End Property

    Public Property [ReadOnly] As Boolean
        Get
            Return Box.ReadOnly
        End Get
        Set(value As Boolean)
            Box.ReadOnly = value
        End Set
    End Property

    Public Property TextAlign As HorizontalAlignment
        Get
            Return Box.TextAlign
        End Get
        Set(value As HorizontalAlignment)
            Box.TextAlign = value
        End Set
    End Property

    Public Property UseSystemPasswordChar As Boolean
        Get
            Return Box.UseSystemPasswordChar
        End Get
        Set(value As Boolean)
            Box.UseSystemPasswordChar = value
        End Set
    End Property

    Public Property EnabledCalc As Boolean
        Get
            Return Enabled
        End Get
        Set(value As Boolean)
            Enabled = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnFontChanged(e As EventArgs)
        MyBase.OnFontChanged(e)
        Box.Font = Font
    End Sub

    Protected Overrides Sub OnForeColorChanged(e As EventArgs)
        MyBase.OnForeColorChanged(e)
        Box.ForeColor = ForeColor
    End Sub

    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        Box.Location = New Point(8, If(Box.Multiline, 5, (Height - Box.Height) \ 2))
        Box.Width = Width - 16
        If Box.Multiline Then Box.Height = Height - 10
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.Clear(BackColor)
        Using line As New Pen(XylosColors.Border)
            e.Graphics.DrawRectangle(line, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub

End Class

''' <summary>
''' A thin horizontal line across the control's width.
''' </summary>
Public Class XylosSeparator
    Inherits Control

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Using line As New Pen(XylosColors.Border)
            e.Graphics.DrawLine(line, 0, Height \ 2, Width, Height \ 2)
        End Using
    End Sub

End Class
