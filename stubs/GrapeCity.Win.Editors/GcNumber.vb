' Stand-in for the commercial GrapeCity.Win.Editors number field (see EditBase.vb). Value is kept
' in step with the typed text and shown with at least Fields.IntegerPart.MinDigits digits.
Imports System.Globalization

Namespace GrapeCity.Win.Editors

    Public Class GcNumber
        Inherits EditBase

        Private _value As Decimal?
        Private _showing As Boolean

        ''' <summary>
        ''' Neither limit is ever checked here, so Value takes any parsed decimal, unlike the
        ''' GrapeCity control, which keeps Value within MinValue and MaxValue.
        ''' </summary>
        Public Property MinValue As Decimal = Decimal.MinValue
        Public Property MaxValue As Decimal = Decimal.MaxValue
        Public Property NegativeColor As Color
        Public ReadOnly Property Fields As New NumberFields

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property Value As Decimal?
            Get
                Return _value
            End Get
            Set(ByVal value As Decimal?)
                _value = value
                _showing = True
                Text = If(value.HasValue, value.Value.ToString(New String("0"c, Math.Max(1, Fields.IntegerPart.MinDigits)) & ".##########", CultureInfo.InvariantCulture), "")
                _showing = False
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not _showing Then
                Dim parsed As Decimal
                _value = If(Decimal.TryParse(Text, NumberStyles.Number, CultureInfo.InvariantCulture, parsed), parsed, CType(Nothing, Decimal?))
            End If
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Class NumberFields
        Public ReadOnly Property IntegerPart As New NumberIntegerPartField
    End Class

    Public Class NumberIntegerPartField
        Public Property MinDigits As Integer
    End Class

End Namespace
