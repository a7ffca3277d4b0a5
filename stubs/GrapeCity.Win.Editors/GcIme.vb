' Plain stand-in for the IME component of the commercial GrapeCity.Win.Editors library: there is
' no IME on this machine, so it keeps which kana box reads each kanji box and produces no reading.
Namespace GrapeCity.Win.Editors

    Public Enum ReadingStringOutputMode
        None
        Full
        Hiragana
    End Enum

    Public Class ReadingStringOutput
        Public ReadOnly Target As Control
        Public ReadOnly Mode As ReadingStringOutputMode

        Public Sub New(ByVal target As Control, ByVal mode As ReadingStringOutputMode)
            Me.Target = target
            Me.Mode = mode
        End Sub

        Public Sub New(ByVal target As Control, ByVal mode As ReadingStringOutputMode, ByVal append As Boolean)
            Me.New(target, mode)
        End Sub
    End Class

    Public Class GcIme
        Inherits Component

        Private ReadOnly _outputs As New Dictionary(Of Control, ReadingStringOutput)

        Public Sub SetReadingStringOutput(ByVal source As Control, ByVal output As ReadingStringOutput)
            _outputs(source) = output
        End Sub
    End Class

End Namespace
