' Stand-in for the drop-down calendar's style types of the commercial GrapeCity.Win.Editors
' library (see EditBase.vb): the designer's settings are kept, nothing is drawn.
Namespace GrapeCity.Win.Editors

    Public Enum CalendarType
        Western
        Japanese
        YearMonth
    End Enum

    Public Enum LineStyle
        None
        Thin
        Thick
        [Double]
        Dot
        Dotted
        ThinDot
        ThinDotted
        DashDot
        DashedThin
        Dashed2
        Dashed3
        BoldDash
    End Enum

    Public Enum VerticalFlags
        None
        [ON]
        Thick
        Dashed
        Header
        Inside
        Center
        Separator
        R
    End Enum

    Public Enum ReflectTitle
        None
        [ON]
        [OFF]
        Both
        Caption
        ColorOnly
        Enabled
        ForeColor
        Inherit
        Auto
    End Enum

    Public Enum WeekFlags
        None
        All = 63
        Allowed
    End Enum

    Public Enum TextEffect
        Flat
    End Enum

    Public Class Line
        Public ReadOnly Style As LineStyle
        Public ReadOnly Color As Color

        Public Sub New(ByVal style As LineStyle, ByVal color As Color)
            Me.Style = style
            Me.Color = color
        End Sub
    End Class

    Public Class Grid
        Public ReadOnly Lines As Line()
        Public ReadOnly Vertical As VerticalFlags

        Public Sub New(ByVal line1 As Line, ByVal line2 As Line, ByVal line3 As Line, ByVal line4 As Line, ByVal line5 As Line, ByVal line6 As Line, ByVal line7 As Line, ByVal vertical As VerticalFlags)
            Me.New({line1, line2, line3, line4, line5, line6, line7}, vertical)
        End Sub

        Public Sub New(ByVal lines As Line(), ByVal vertical As VerticalFlags)
            Me.Lines = lines
            Me.Vertical = vertical
        End Sub
    End Class

    Public Class SubStyle
        Public ReadOnly BackColor As Color
        Public ReadOnly ForeColor As Color

        ''' <summary>
        ''' bold and italic are taken and dropped here, so no weight or slant is kept, whereas the
        ''' library's SubStyle keeps them as its Bold and Italic settings.
        ''' </summary>
        Public Sub New(ByVal backColor As Color, ByVal foreColor As Color, ByVal bold As Boolean, ByVal italic As Boolean)
            Me.BackColor = backColor
            Me.ForeColor = foreColor
        End Sub
    End Class

    Public Class DayOfWeekStyle
        Public ReadOnly Title As String
        Public ReadOnly Reflect As ReflectTitle
        Public ReadOnly Style As SubStyle
        Public ReadOnly Flags As WeekFlags

        Public Sub New(ByVal title As String, ByVal reflect As ReflectTitle, ByVal style As SubStyle, ByVal flags As WeekFlags)
            Me.Title = title
            Me.Reflect = reflect
            Me.Style = style
            Me.Flags = flags
        End Sub
    End Class

    Public Class WeekdaysStyle
        Public ReadOnly Days As DayOfWeekStyle()

        Public Sub New(ByVal sunday As DayOfWeekStyle, ByVal monday As DayOfWeekStyle, ByVal tuesday As DayOfWeekStyle, ByVal wednesday As DayOfWeekStyle, ByVal thursday As DayOfWeekStyle, ByVal friday As DayOfWeekStyle, ByVal saturday As DayOfWeekStyle)
            Days = {sunday, monday, tuesday, wednesday, thursday, friday, saturday}
        End Sub
    End Class

    Public Class YearMonthFormat
        Public ReadOnly YearFormat As String
        Public ReadOnly MonthFormat As String

        Public Sub New(ByVal yearFormat As String, ByVal monthFormat As String)
            Me.YearFormat = yearFormat
            Me.MonthFormat = monthFormat
        End Sub
    End Class

    Public Class Bevel
        Public ReadOnly Color As Color

        Public Sub New(ByVal color As Color, ByVal width As Integer, ByVal lighten As Integer, ByVal darken As Integer)
            Me.Color = color
        End Sub
    End Class

    Public Class Style
        Public ReadOnly BackColor As Color
        Public ReadOnly Font As Font
        Public ReadOnly ForeColor As Color

        ''' <summary>
        ''' Only back colour, font and fore colour are kept; the bevel, border colour and style,
        ''' text effect and alignment are dropped here, unlike the library's Style, which keeps
        ''' them.
        ''' </summary>
        Public Sub New(ByVal backColor As Color, ByVal bevel As Bevel, ByVal borderColor As Color, ByVal borderStyle As BorderStyle, ByVal font As Font, ByVal effect As TextEffect, ByVal foreColor As Color, ByVal alignment As ContentAlignment)
            Me.BackColor = backColor
            Me.Font = font
            Me.ForeColor = foreColor
        End Sub
    End Class

End Namespace
