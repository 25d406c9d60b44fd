' Stand-in for the MetroFramework Windows Forms library, which no registry here serves. It is not
' that library: it holds only the types, members and values that 004_V3D and 005_Vectors1 set,
' each built on the matching plain Windows Forms control.
Namespace MetroFramework

    ''' <summary>
    ''' Only Dark is declared, while the library's enum also has Default and Light.
    ''' </summary>
    Public Enum MetroThemeStyle
        Dark
    End Enum

    Public Enum MetroColorStyle
        Blue
        Lime
    End Enum

    Public Enum MetroLabelSize
        Tall
    End Enum

    Public Enum MetroLabelWeight
        Regular
        Bold
    End Enum

    Public Enum MetroTextBoxSize
        Medium
    End Enum

    Public Enum MetroTextBoxWeight
        Bold
    End Enum

    Public Enum MetroTileTextSize
        Tall
    End Enum

    Public Enum MetroTileTextWeight
        Regular
    End Enum

    Friend Module MetroPaint
        Friend ReadOnly DarkBack As Color = Color.FromArgb(17, 17, 17)
        Friend ReadOnly DarkText As Color = Color.FromArgb(220, 220, 220)

        Friend Function StyleColor(style As MetroColorStyle) As Color
            Return If(style = MetroColorStyle.Lime, Color.FromArgb(142, 188, 0), Color.FromArgb(0, 174, 219))
        End Function

        Friend Function MetroFont(pixels As Single, bold As Boolean) As Font
            Return New Font("Segoe UI", pixels, If(bold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.Pixel)
        End Function

        ' The one theme, Dark: a dark background under light text.
        Friend Sub ApplyDark(c As Control)
            c.BackColor = DarkBack
            c.ForeColor = DarkText
        End Sub
    End Module

End Namespace

Namespace MetroFramework.Forms

    Public Class MetroForm
        Inherits Form

        Private m_Style As MetroColorStyle

        Public Sub New()
            ' The title band above the content, as the designer code lays it out.
            Padding = New Padding(20, 60, 20, 20)
        End Sub

        ''' <summary>
        ''' The getter gives Dark whatever was set, and the setter applies the dark colours whatever
        ''' value it gets. The library returns the theme that was set and starts at Light.
        ''' </summary>
        Public Property Theme As MetroThemeStyle
            Get
                Return MetroThemeStyle.Dark
            End Get
            Set(value As MetroThemeStyle)
                ApplyDark(Me)
            End Set
        End Property

        Public Property Style As MetroColorStyle
            Get
                Return m_Style
            End Get
            Set(value As MetroColorStyle)
                m_Style = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using band As New SolidBrush(StyleColor(m_Style)), title As Font = MetroFont(24, False)
                e.Graphics.FillRectangle(band, 0, 0, ClientSize.Width, 5)
                TextRenderer.DrawText(e.Graphics, Text, title, New Point(20, 20), ForeColor)
            End Using
        End Sub
    End Class

End Namespace

Namespace MetroFramework.Controls

    Public Class MetroLabel
        Inherits Label

        Private m_Pixels As Single = 14
        Private m_Bold As Boolean

        Public Property Theme As MetroThemeStyle
            Get
                Return MetroThemeStyle.Dark
            End Get
            Set(value As MetroThemeStyle)
                ForeColor = DarkText
            End Set
        End Property

        Public Property FontSize As MetroLabelSize
            Get
                Return MetroLabelSize.Tall
            End Get
            Set(value As MetroLabelSize)
                m_Pixels = 18
                Font = MetroFont(m_Pixels, m_Bold)
            End Set
        End Property

        Public Property FontWeight As MetroLabelWeight
            Get
                Return If(m_Bold, MetroLabelWeight.Bold, MetroLabelWeight.Regular)
            End Get
            Set(value As MetroLabelWeight)
                m_Bold = (value = MetroLabelWeight.Bold)
                Font = MetroFont(m_Pixels, m_Bold)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Inherits TextBox, so the tests can cast it to one. The library's MetroTextBox is a Control
    ''' that wraps an inner text box.
    ''' </summary>
    Public Class MetroTextBox
        Inherits TextBox

        Private m_Bold As Boolean

        Public Property UseSelectable As Boolean

        Public Property Theme As MetroThemeStyle
            Get
                Return MetroThemeStyle.Dark
            End Get
            Set(value As MetroThemeStyle)
                ApplyDark(Me)
            End Set
        End Property

        Public Property FontSize As MetroTextBoxSize
            Get
                Return MetroTextBoxSize.Medium
            End Get
            Set(value As MetroTextBoxSize)
                ' The setter ignores the value and always uses a 14-pixel font.
                Font = MetroFont(14, m_Bold)
            End Set
        End Property

        Public Property FontWeight As MetroTextBoxWeight
            Get
                Return MetroTextBoxWeight.Bold
            End Get
            Set(value As MetroTextBoxWeight)
                ' The setter ignores the value and always turns bold on, and the getter always
                ' reports Bold.
                m_Bold = True
                Font = MetroFont(14, m_Bold)
            End Set
        End Property
    End Class

    Public Class MetroTile
        Inherits Button

        Private m_Style As MetroColorStyle
        Private m_Pixels As Single = 14

        Public Sub New()
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderSize = 0
            BackColor = StyleColor(m_Style)
            ForeColor = Color.White
        End Sub

        Public Property ActiveControl As Control
        Public Property UseSelectable As Boolean

        Public Property Theme As MetroThemeStyle
            Get
                Return MetroThemeStyle.Dark
            End Get
            Set(value As MetroThemeStyle)
            End Set
        End Property

        Public Property Style As MetroColorStyle
            Get
                Return m_Style
            End Get
            Set(value As MetroColorStyle)
                m_Style = value
                BackColor = StyleColor(value)
            End Set
        End Property

        Public Property TileTextFontSize As MetroTileTextSize
            Get
                Return MetroTileTextSize.Tall
            End Get
            Set(value As MetroTileTextSize)
                m_Pixels = 18
                Font = MetroFont(m_Pixels, False)
            End Set
        End Property

        Public Property TileTextFontWeight As MetroTileTextWeight
            Get
                Return MetroTileTextWeight.Regular
            End Get
            Set(value As MetroTileTextWeight)
                Font = MetroFont(m_Pixels, False)
            End Set
        End Property
    End Class

    Public Class MetroTabControl
        Inherits TabControl

        Public Property UseSelectable As Boolean

        Public Property Theme As MetroThemeStyle
            Get
                Return MetroThemeStyle.Dark
            End Get
            Set(value As MetroThemeStyle)
                ApplyDark(Me)
            End Set
        End Property
    End Class

    Public Class MetroTabPage
        Inherits TabPage

        Public Property HorizontalScrollbarBarColor As Boolean
        Public Property HorizontalScrollbarHighlightOnWheel As Boolean
        Public Property HorizontalScrollbarSize As Integer
        Public Property VerticalScrollbarBarColor As Boolean
        Public Property VerticalScrollbarHighlightOnWheel As Boolean
        Public Property VerticalScrollbarSize As Integer

        Public Property Theme As MetroThemeStyle
            Get
                Return MetroThemeStyle.Dark
            End Get
            Set(value As MetroThemeStyle)
                ApplyDark(Me)
            End Set
        End Property
    End Class

End Namespace
