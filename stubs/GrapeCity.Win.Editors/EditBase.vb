' Stand-in for the commercial GrapeCity.Win.Editors input controls, which no package registry
' serves. Only the members that the DataEntryForms screens call are here; side buttons and the
' drop-down calendar are kept as set, not drawn.
Namespace GrapeCity.Win.Editors

    Public Enum EditMode
        [Default]
        Insert
        FixedInsert
        Manual
        Mask
    End Enum

    Public Enum ValidateModeEx
        None
        Simple
        Standard
        Strict
        Validate
        Immediate
    End Enum

    ''' <summary>The text box underneath GcDateTime, GcNumber and GcMask.</summary>
    Public Class EditBase
        Inherits TextBox
        Implements ISupportInitialize

        Public Property EditMode As EditMode
        Public Property ValidateMode As ValidateModeEx
        Public ReadOnly Property SideButtons As New List(Of SideButtonBase)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SideButtonBase
        Public Property Name As String
    End Class

    Public Class DropDownButton
        Inherits SideButtonBase
    End Class

    ''' <summary>The masked field: the text box as it is.</summary>
    Public Class GcMask
        Inherits EditBase

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
