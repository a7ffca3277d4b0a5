' Stand-in for the commercial GrapeCity.Win.Editors date field (see EditBase.vb). Value is shown
' by the field list in the Japanese calendar; typed digits (yyyyMMdd, or yyyyMM where the field
' has no day) keep Value in step, and the text stays as typed.
Imports System.Globalization
Imports GrapeCity.Win.Editors.Fields

Namespace GrapeCity.Win.Editors

    Public Class GcDateTime
        Inherits EditBase

        Private Shared ReadOnly JapaneseCalendar As New JapaneseCalendar()
        Private Shared ReadOnly JapaneseFormat As DateTimeFormatInfo = JapaneseDateFormat()
        Private _value As Date?
        Private _showing As Boolean

        Public ReadOnly Property Fields As New List(Of DateField)
        Public ReadOnly Property DropDownCalendar As New DropDownCalendar

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property Value As Date?
            Get
                Return _value
            End Get
            Set(ByVal value As Date?)
                _value = value
                _showing = True
                Text = If(value.HasValue, FormatValue(value.Value), "")
                _showing = False
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _showing AndAlso Not (_value.HasValue AndAlso Text = FormatValue(_value.Value)) Then
                _value = ParseText(Text)
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Private Shared Function JapaneseDateFormat() As DateTimeFormatInfo
            Dim japanese = CType(New CultureInfo("ja-JP").DateTimeFormat.Clone(), DateTimeFormatInfo)
            japanese.Calendar = JapaneseCalendar
            Return japanese
        End Function

        Private Function HasDay() As Boolean
            Return Fields.Exists(Function(f) TypeOf f Is DateDayField)
        End Function

        Private Function ParseText(ByVal typed As String) As Date?
            Dim format As String = If(HasDay(), "yyyyMMdd", "yyyyMM")
            Dim parsed As Date
            If typed.Length = format.Length AndAlso
               Date.TryParseExact(typed, format, CultureInfo.InvariantCulture, DateTimeStyles.None, parsed) Then
                Return parsed
            End If
            Return Nothing
        End Function

        Private Function FormatValue(ByVal day As Date) As String
            Dim shown As New System.Text.StringBuilder()
            For Each field As DateField In Fields
                Select Case True
                    Case TypeOf field Is DateEraField
                        shown.Append(JapaneseFormat.GetEraName(JapaneseCalendar.GetEra(day)))
                    Case TypeOf field Is DateEraYearField
                        shown.Append(JapaneseCalendar.GetYear(day).ToString("00"))
                    Case TypeOf field Is DateMonthField
                        shown.Append(day.Month.ToString("00"))
                    Case TypeOf field Is DateDayField
                        shown.Append(day.Day.ToString("00"))
                    Case Else
                        shown.Append(If(CType(field, DateLiteralField).Text, " "))
                End Select
            Next
            Return shown.ToString()
        End Function
    End Class

    ''' <summary>The drop-down calendar's settings, kept as the designer gives them.</summary>
    Public Class DropDownCalendar
        Public Property CalendarType As CalendarType
        Public Property Font As Font
        Public Property HeaderFormat As String
        Public Property UseHeaderFormat As Boolean
        Public Property Lines As Grid
        Public Property Weekdays As WeekdaysStyle
        Public Property YearMonthFormat As YearMonthFormat
        Public Property LegendStyle As Style
    End Class

End Namespace

Namespace GrapeCity.Win.Editors.Fields

    Public MustInherit Class DateField
    End Class

    Public Class DateEraField
        Inherits DateField
    End Class

    Public Class DateEraYearField
        Inherits DateField
    End Class

    Public Class DateMonthField
        Inherits DateField
    End Class

    Public Class DateDayField
        Inherits DateField
    End Class

    Public Class DateLiteralField
        Inherits DateField

        Public Property Text As String
    End Class

End Namespace
