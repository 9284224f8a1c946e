' Stand-in for the InputMan control library (GrapeCity.Win.Editors.Fields): the fields that make
' up a GcDateTime's layout. Each date field shows its part of the date with a .NET custom format
' under the Japanese calendar (era name, two-digit era year, month, day); a literal shows its
' Text, one space when none is set.

Namespace Fields

    ''' <summary>A part of a GcDateTime's layout.</summary>
    Public MustInherit Class DateField
        ''' <summary>The custom format of this part of the date; Nothing for a literal.</summary>
        Friend ReadOnly Pattern As String

        Protected Sub New(pattern As String)
            Me.Pattern = pattern
        End Sub
    End Class

    Public Class DateEraField
        Inherits DateField
        Public Sub New()
            MyBase.New("gg")
        End Sub
    End Class

    Public Class DateEraYearField
        Inherits DateField
        Public Sub New()
            MyBase.New("yy")
        End Sub
    End Class

    Public Class DateMonthField
        Inherits DateField
        Public Sub New()
            MyBase.New("MM")
        End Sub
    End Class

    Public Class DateDayField
        Inherits DateField
        Public Sub New()
            MyBase.New("dd")
        End Sub
    End Class

    Public Class DateLiteralField
        Inherits DateField
        Public Property Text As String = " "
        Public Sub New()
            MyBase.New(Nothing)
        End Sub
    End Class

End Namespace
