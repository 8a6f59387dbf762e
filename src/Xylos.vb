Imports System.Drawing.Drawing2D

''' <summary>
''' A tab control that draws its left-side headers itself, flat: the page's icon from the ImageList,
''' then its text laid flat, the selected header marked with a bar.
''' </summary>
Public Class XylosTabControl
    Inherits TabControl

    ''' <summary>When True, the first header gets the border line drawn above each of the others.</summary>
    Public Property FirstHeaderBorder As Boolean

    ''' <summary>
    ''' The four styles let OnPaint draw every pixel of the control and its headers, buffered, and
    ''' redraw the whole control on each resize.
    ''' </summary>
    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    ''' <summary>
    ''' Headers are laid out in a column from the top, one row per page, with nothing from the base
    ''' drawing kept, since the surface is first cleared to white.
    ''' </summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        g.Clear(Color.White)
        ' With headers at the side, ItemSize.Height is taken as each header's width and
        ' ItemSize.Width as its row height. For example, ItemSize (44, 136) gives headers 139 px
        ' wide and 44 px tall, a grey strip 140 px wide, and the divider line at x = 139.
        Dim headerWidth = ItemSize.Height
        Using strip As New SolidBrush(Color.FromArgb(246, 246, 246)), line As New Pen(Color.FromArgb(225, 225, 225)),
              mark As New SolidBrush(Color.FromArgb(23, 148, 208)), text As New SolidBrush(Color.FromArgb(124, 133, 142)),
              format As New StringFormat With {.LineAlignment = StringAlignment.Center}
            g.FillRectangle(strip, 0, 0, headerWidth + 4, Height)
            g.DrawLine(line, headerWidth + 3, 0, headerWidth + 3, Height)
            For i = 0 To TabCount - 1
                ' Row i starts at i × ItemSize.Width, so with 44 px rows the third header (i = 2)
                ' spans y = 88 to 132.
                Dim header = New Rectangle(0, i * ItemSize.Width, headerWidth + 3, ItemSize.Width)
                ' Only the selected page gets a white fill over the grey strip and a 4 px blue bar
                ' at its left edge.
                If i = SelectedIndex Then
                    g.FillRectangle(Brushes.White, header)
                    g.FillRectangle(mark, header.X, header.Y, 4, header.Height)
                End If
                ' Each line sits on the top edge of its header, so it divides one header from the
                ' one above. The first header has nothing above it and gets its line only when
                ' FirstHeaderBorder is set.
                If i > 0 OrElse FirstHeaderBorder Then g.DrawLine(line, header.X, header.Y, header.Right, header.Y)
                Dim page = TabPages(i)
                Dim textLeft = header.X + 14
                ' An icon is drawn only when an ImageList is set and the page's index falls inside
                ' it. A page with no icon (index −1) or an index past the end gets text only,
                ' starting 14 px in.
                If ImageList IsNot Nothing AndAlso page.ImageIndex >= 0 AndAlso page.ImageIndex < ImageList.Images.Count Then
                    ' The icon is drawn at 16 × 16 and centred in the row: a 44 px row puts it 14
                    ' px below the header's top.
                    g.DrawImage(ImageList.Images(page.ImageIndex), header.X + 14, header.Y + (header.Height - 16) \ 2, 16, 16)
                    ' This moves the text 26 px right, to 40 px from the left edge, past the 16 px
                    ' icon and a 10 px gap.
                    textLeft += 26
                End If
                Dim textArea As New RectangleF(textLeft, header.Y, header.Right - textLeft, header.Height)
                ' The text is centred vertically through LineAlignment and runs from textLeft to
                ' the header's right edge. The selected page's text reuses the blue of its bar.
                g.DrawString(page.Text, Font, If(i = SelectedIndex, mark, text), textArea, format)
            Next
        End Using
    End Sub
End Class

''' <summary>A read-only TextBox shown as a pale yellow notice bar.</summary>
Public Class XylosNotice
    Inherits TextBox

    Public Sub New()
        BackColor = Color.FromArgb(255, 253, 232)
        ForeColor = Color.FromArgb(150, 130, 50)
    End Sub
End Class

''' <summary>A progress bar that fills its part up to Value in BackgroundColor, striped with Stripes.</summary>
Public Class XylosProgressBar
    Inherits Control

    ''' <summary>
    ''' These backing fields are read directly by OnPaint. The Value setter clamps currentValue
    ''' between the other two.
    ''' </summary>
    Private minimumValue As Integer
    Private maximumValue As Integer = 100
    Private currentValue As Integer

    Public Property BackgroundColor As Color = Color.FromArgb(23, 148, 208)
    Public Property Stripes As Color = Color.FromArgb(18, 120, 170)

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property Minimum As Integer
        Get
            Return minimumValue
        End Get
        Set(value As Integer)
            ' Value is set again to its own current value so that it is clamped into the new
            ' range. Setting Minimum to 50 when Value is 20 moves Value to 50.
            minimumValue = value
            Me.Value = currentValue
        End Set
    End Property

    Public Property Maximum As Integer
        Get
            Return maximumValue
        End Get
        Set(value As Integer)
            maximumValue = value
            Me.Value = currentValue
        End Set
    End Property

    ''' <summary>Kept between Minimum and Maximum.</summary>
    Public Property Value As Integer
        Get
            Return currentValue
        End Get
        Set(value As Integer)
            ' Maximum is applied first and Minimum last, so if Minimum is set above Maximum, every
            ' value ends up at Minimum. For example, min 80 and max 60 give 80.
            currentValue = Math.Max(minimumValue, Math.Min(maximumValue, value))
            ' Each assignment repaints, even when the clamp leaves the value unchanged.
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim g = e.Graphics
        g.Clear(Color.FromArgb(235, 235, 235))
        ' An empty or inverted range would divide by zero or less, so the bar is then left
        ' unfilled.
        If maximumValue > minimumValue Then
            ' The product is taken in Long so it cannot overflow Integer before the division.
            ' Width 201, range 0 to 100 and Value 25 give 200 × 25 \ 100 = 50 px filled.
            Dim filled = CInt((Width - 1) * CLng(currentValue - minimumValue) \ (maximumValue - minimumValue))
            If filled > 0 Then
                Using stripes As New HatchBrush(HatchStyle.WideUpwardDiagonal, Me.Stripes, BackgroundColor)
                    ' The fill stops one pixel short of the bottom, where the border is drawn
                    ' next.
                    g.FillRectangle(stripes, 0, 0, filled, Height - 1)
                End Using
            End If
        End If
        Using border As New Pen(Color.FromArgb(200, 200, 200))
            g.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub
End Class

''' <summary>A flat button. With EnabledCalc off it takes no clicks and is drawn greyed.</summary>
Public Class XylosButton
    Inherits Control

    ''' <summary>
    ''' While this is False, clicks are swallowed and the button paints grey, whatever Enabled says.
    ''' </summary>
    Private enabledCalcValue As Boolean = True

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property EnabledCalc As Boolean
        Get
            Return enabledCalcValue
        End Get
        Set(value As Boolean)
            enabledCalcValue = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnClick(e As EventArgs)
        ' Only the Click event is blocked; mouse down and up events still reach the base control.
        If enabledCalcValue Then MyBase.OnClick(e)
    End Sub

    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        MyBase.OnEnabledChanged(e)
        ' Because the control paints itself, a change to Enabled or Text shows only after this
        ' repaint.
        Invalidate()
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' The button paints in colour only when both EnabledCalc and Enabled are True; turning off
        ' either one greys it.
        Dim active = enabledCalcValue AndAlso Enabled
        Using fill As New SolidBrush(If(active, Color.FromArgb(23, 148, 208), Color.FromArgb(215, 215, 215)))
            e.Graphics.FillRectangle(fill, ClientRectangle)
        End Using
        TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(active, Color.White, Color.FromArgb(150, 150, 150)),
                              TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub
End Class

''' <summary>A bordered box that hosts a TextBox and hands its text settings on to it.</summary>
Public Class XylosTextBox
    Inherits Control

    ''' <summary>
    ''' The inner TextBox has no border of its own; this control draws the frame around it and
    ''' places it in OnLayout.
    ''' </summary>
    Private ReadOnly box As New TextBox With {.BorderStyle = BorderStyle.None}
    Private enabledCalcValue As Boolean = True

    Public Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        Controls.Add(box)
    End Sub

    ''' <summary>When False the hosted TextBox takes no input and the box is drawn greyed.</summary>
    Public Property EnabledCalc As Boolean
        Get
            Return enabledCalcValue
        End Get
        Set(value As Boolean)
            enabledCalcValue = value
            ' Turning EnabledCalc off also disables the hosted TextBox, so it takes no input,
            ' while this outer control stays Enabled.
            box.Enabled = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Text is read from and written to the hosted TextBox, so the two always agree.
    ''' </summary>
    Public Overrides Property Text As String
        Get
            Return box.Text
        End Get
        Set(value As String)
            box.Text = value
        End Set
    End Property

    Public Property MaxLength As Integer
        Get
            Return box.MaxLength
        End Get
        Set(value As Integer)
            box.MaxLength = value
        End Set
    End Property

    Public Property MultiLine As Boolean
        Get
            Return box.Multiline
        End Get
        Set(value As Boolean)
            box.Multiline = value
            ' Switching between one line and several changes how OnLayout sizes the box, so a new
            ' layout is forced.
            PerformLayout()
        End Set
    End Property

    Public Property [ReadOnly] As Boolean
        Get
            Return box.ReadOnly
        End Get
        Set(value As Boolean)
            box.ReadOnly = value
        End Set
    End Property

    Public Property TextAlign As HorizontalAlignment
        Get
            Return box.TextAlign
        End Get
        Set(value As HorizontalAlignment)
            box.TextAlign = value
        End Set
    End Property

    Public Property UseSystemPasswordChar As Boolean
        Get
            Return box.UseSystemPasswordChar
        End Get
        Set(value As Boolean)
            box.UseSystemPasswordChar = value
        End Set
    End Property

    Protected Overrides Sub OnLayout(e As LayoutEventArgs)
        MyBase.OnLayout(e)
        ' The box is inset 6 px on each side. A single-line box keeps its own height and is only
        ' centred vertically: with Height 30 and a box 20 px tall, it sits at y = 5. A multi-line
        ' box is stretched to Height − 8, which leaves 4 px above and below.
        box.Width = Width - 12
        If box.Multiline Then box.Height = Height - 8
        box.Location = New Point(6, (Height - box.Height) \ 2)
    End Sub

    Protected Overrides Sub OnEnabledChanged(e As EventArgs)
        MyBase.OnEnabledChanged(e)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Dim active = enabledCalcValue AndAlso Enabled
        ' The background turns grey when either EnabledCalc or Enabled is False.
        e.Graphics.Clear(If(active, Color.White, Color.FromArgb(242, 242, 242)))
        Using border As New Pen(Color.FromArgb(210, 210, 210))
            e.Graphics.DrawRectangle(border, 0, 0, Width - 1, Height - 1)
        End Using
    End Sub
End Class
