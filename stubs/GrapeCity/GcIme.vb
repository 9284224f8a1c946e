' Stand-in for the InputMan control library (GrapeCity.Win.Editors): GcIme, a component that gives
' the reading of what is typed in a kanji box to its kana box. No IME runs here, so the reading is
' the typed text itself, converted by the output mode with StrConv (Katakana, Hiragana, or
' FullWidth); text the program sets in the kanji box is not copied.

Public Class GcIme
    Inherits Component

    Private ReadOnly outputs As New Dictionary(Of Control, ReadingStringOutput)

    ''' <summary>Joins a kanji box to the box that gets its reading.</summary>
    Public Sub SetReadingStringOutput(box As Control, output As ReadingStringOutput)
        If Not outputs.ContainsKey(box) Then AddHandler box.TextChanged, AddressOf CopyReading
        outputs(box) = output
    End Sub

    Private Sub CopyReading(sender As Object, e As EventArgs)
        Dim box = DirectCast(sender, Control), output = outputs(box)
        If Not box.Focused OrElse output Is Nothing OrElse output.Box Is Nothing Then Return
        output.Box.Text = StrConv(box.Text, {VbStrConv.Katakana, VbStrConv.Hiragana, VbStrConv.Wide}(output.Mode))
    End Sub
End Class

''' <summary>The box that gets a reading, and its mode.</summary>
Public Class ReadingStringOutput
    Public ReadOnly Property Box As Control
    Public ReadOnly Property Mode As ReadingStringOutputMode
    Public ReadOnly Property Flag As Boolean

    Public Sub New(box As Control, mode As ReadingStringOutputMode, Optional flag As Boolean = True)
        Me.Box = box : Me.Mode = mode : Me.Flag = flag
    End Sub
End Class
