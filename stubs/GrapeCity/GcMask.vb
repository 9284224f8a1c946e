' Stand-in for the InputMan control library (GrapeCity.Win.Editors): GcMask, a masked input
' control. Its pattern, given to Fields.AddRange as text ("〒\D{3}-\D{4}", "\D{2,4}\-\D{2,4}\-\D{4}"),
' holds digit places (\D, \D{n}, \D{min,max}) and literals (any other character; \x is x). A place
' shows its digits padded with "_" to its least length, so an empty postal code reads "〒___-____".
' Text that is set or typed fills the places in order: a place takes digits up to its greatest
' length and stops at the next literal; other characters are dropped. Entering a mask with no
' digit clears its blank pattern, so the digits typed fill it from its first place.

Public Class GcMask
    Inherits EditorBase

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub

    Public ReadOnly Property Fields As New MaskFieldCollection(Me)

    Protected Overrides Function IsBlank() As Boolean
        Return Not (MyBase.Text Like "*#*")
    End Function

    Protected Overrides Function ShownText() As String
        If Fields Is Nothing Then Return ""
        Return String.Concat(Fields.Parts.Select(Function(p) If(p.Literal, p.Digits.PadRight(p.MinLength, "_"c))))
    End Function

    Protected Overrides Function ReadText(text As String) As Boolean
        If Fields Is Nothing OrElse Fields.Parts.Count = 0 Then Return False
        Dim typed = StrConv(text, VbStrConv.Narrow), i = 0
        For Each part In Fields.Parts
            If part.Literal Is Nothing Then
                part.Digits = ""
                Do While i < typed.Length AndAlso (typed(i) = "_"c OrElse (Char.IsDigit(typed(i)) AndAlso part.Digits.Length < part.MaxLength))
                    If typed(i) <> "_"c Then part.Digits &= typed(i)
                    i += 1
                Loop
            ElseIf String.CompareOrdinal(typed, i, part.Literal, 0, part.Literal.Length) = 0 Then
                i += part.Literal.Length
            Else
                Do While i < typed.Length AndAlso typed(i) <> "_"c AndAlso Not Char.IsDigit(typed(i))
                    i += 1
                Loop
            End If
        Next
        Return True
    End Function
End Class

''' <summary>The pattern of a GcMask: its literals and digit places, in order.</summary>
Public Class MaskFieldCollection
    Friend ReadOnly Parts As New List(Of MaskPart)
    Private ReadOnly owner As GcMask

    Friend Sub New(owner As GcMask)
        Me.owner = owner
    End Sub

    ''' <summary>Appends the places and literals of a pattern.</summary>
    Public Sub AddRange(pattern As String)
        For Each m As Match In Regex.Matches(pattern, "\\D(?:\{(\d+)(?:,(\d+))?\})?|\\(.)|(.)")
            If m.Groups(3).Success OrElse m.Groups(4).Success Then
                Parts.Add(New MaskPart With {.Literal = m.Groups(3).Value & m.Groups(4).Value})
            Else
                Dim least = If(m.Groups(1).Success, CInt(m.Groups(1).Value), 1)
                Parts.Add(New MaskPart With {.MinLength = least, .MaxLength = If(m.Groups(2).Success, CInt(m.Groups(2).Value), least)})
            End If
        Next
        owner.ShowValue()
    End Sub
End Class

''' <summary>A literal, or (Literal Nothing) a digit place and its digits.</summary>
Friend Class MaskPart
    Public Literal As String
    Public MinLength, MaxLength As Integer
    Public Digits As String = ""
End Class
