' Stand-in for the MaterialSkin library, which no package registry serves. It holds only the
' members that Form2 and its designer use: the manager paints each form it manages and its
' Material controls in the light theme and the colour scheme it is given.
Imports System.ComponentModel

Namespace MaterialSkin

    Public Enum MouseState
        HOVER
    End Enum

    ''' <summary>Material palette colours, as 0xRRGGBB.</summary>
    Public Enum Primary As Integer
        Blue500 = &H2196F3
        Blue800 = &H1565C0
        Blue900 = &HD47A1
    End Enum

    Public Enum Accent As Integer
        LightBlue200 = &H40C4FF
    End Enum

    Public Enum TextShade As Integer
        WHITE = &HFFFFFF
    End Enum

    Public Class ColorScheme
        Friend ReadOnly PrimaryColor, DarkPrimaryColor, LightPrimaryColor, AccentColor, TextColor As Color

        Public Sub New(primary As Primary, darkPrimary As Primary, lightPrimary As Primary, accent As Accent, textShade As TextShade)
            PrimaryColor = ToColor(primary)
            DarkPrimaryColor = ToColor(darkPrimary)
            LightPrimaryColor = ToColor(lightPrimary)
            AccentColor = ToColor(accent)
            TextColor = ToColor(textShade)
        End Sub

        Private Shared Function ToColor(rgb As Integer) As Color
            Return Color.FromArgb(255, Color.FromArgb(rgb))
        End Function
    End Class

    Public Class MaterialSkinManager
        ''' <summary>
        ''' Only LIGHT exists here, so setting Theme cannot change any colour, unlike MaterialSkin,
        ''' which also offers a dark theme with dark backgrounds.
        ''' </summary>
        Public Enum Themes
            LIGHT
        End Enum

        Public Shared ReadOnly Property Instance As New MaterialSkinManager()

        Private ReadOnly managedForms As New List(Of Form)
        Private themeValue As Themes = Themes.LIGHT
        Private schemeValue As ColorScheme

        Public Property Theme As Themes
            Get
                Return themeValue
            End Get
            Set(value As Themes)
                themeValue = value
                managedForms.ForEach(AddressOf Apply)
            End Set
        End Property

        Public Property ColorScheme As ColorScheme
            Get
                Return schemeValue
            End Get
            Set(value As ColorScheme)
                schemeValue = value
                managedForms.ForEach(AddressOf Apply)
            End Set
        End Property

        Public Sub AddFormToManage(form As Controls.MaterialForm)
            managedForms.Add(form)
            AddHandler form.Disposed, Sub() managedForms.Remove(form)
            Apply(form)
        End Sub

        ' The light theme: white backgrounds and near-black text.
        Friend ReadOnly Property BackgroundColor As Color = Color.White
        Friend ReadOnly Property TextColor As Color = Color.FromArgb(33, 33, 33)

        Private Sub Apply(form As Form)
            form.BackColor = BackgroundColor
            ApplyTo(form.Controls)
            form.Invalidate(True)
        End Sub

        Private Sub ApplyTo(controls As Control.ControlCollection)
            For Each control As Control In controls
                If TypeOf control Is Controls.MaterialRaisedButton Then
                    If schemeValue IsNot Nothing AndAlso CType(control, Controls.MaterialRaisedButton).Primary Then
                        control.BackColor = schemeValue.PrimaryColor
                        control.ForeColor = schemeValue.TextColor
                    End If
                ElseIf TypeOf control Is Controls.MaterialCheckBox Then
                    control.ForeColor = TextColor
                End If
                ApplyTo(control.Controls)
            Next
        End Sub
    End Class

End Namespace

Namespace MaterialSkin.Controls

    ''' <summary>A form with a header band in the scheme's primary colour that shows its title.</summary>
    Public Class MaterialForm
        Inherits Form

        Private Const HeaderHeight As Integer = 60

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim scheme = MaterialSkinManager.Instance.ColorScheme
            If scheme Is Nothing Then Return
            Using band As New SolidBrush(scheme.PrimaryColor), bar As New SolidBrush(scheme.DarkPrimaryColor)
                e.Graphics.FillRectangle(band, 0, 0, ClientSize.Width, HeaderHeight)
                e.Graphics.FillRectangle(bar, 0, 0, ClientSize.Width, 20)
            End Using
            Using titleFont As New Font(Font.FontFamily, 12)
                TextRenderer.DrawText(e.Graphics, Text, titleFont, New Rectangle(0, 20, ClientSize.Width, HeaderHeight - 20),
                                      scheme.TextColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End Using
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
    End Class

    ''' <summary>A flat button filled with the scheme's primary colour, its text in capitals.</summary>
    Public Class MaterialRaisedButton
        Inherits Button

        Public Property Depth As Integer
        Public Property MouseState As MouseState
        Public Property Primary As Boolean

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(If(Parent Is Nothing, BackColor, Parent.BackColor))
            Using fill As New SolidBrush(BackColor)
                e.Graphics.FillRectangle(fill, 0, 0, Width - 1, Height - 2)
            End Using
            TextRenderer.DrawText(e.Graphics, Text.ToUpper(), Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ''' <summary>
    ''' Depth, MouseLocation, MouseState and Ripple are only stored and change nothing drawn, so
    ''' this box paints as a plain CheckBox, unlike MaterialSkin's, which draws its own check mark
    ''' and ripple.
    ''' </summary>
    Public Class MaterialCheckBox
        Inherits CheckBox

        Public Property Depth As Integer
        Public Property MouseLocation As Point
        Public Property MouseState As MouseState
        Public Property Ripple As Boolean
    End Class

End Namespace

Namespace MaterialSkin.Controls.Panels

    Public Class BasicPanel
        Inherits Panel

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace
