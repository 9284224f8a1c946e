' Stand-in for the InputMan control library (GrapeCity.Win.Editors): GcIme, a component that gives
' the reading of what is typed in a kanji box to its kana box. No IME runs here, so a reading is
' known only when kana alone are typed: the kana themselves. The forms' kana boxes take half-width
' katakana (ImeMode KatakanaHalf, checked as ｱ-ﾝ, ﾞ, ﾟ and spaces), so the reading is given so,
' whatever the output mode, and only when all of it fits that class. Anything else typed (kanji,
' small kana, ー) has no known reading: the kana box is left to what the person types there.
' Text the program sets in the kanji box is not copied.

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
        Dim reading = StrConv(box.Text, VbStrConv.Katakana Or VbStrConv.Narrow)
        If Regex.IsMatch(reading, "^[ｱ-ﾟ ]*$") Then output.Box.Text = reading
    End Sub
End Class

''' <summary>The box that gets a reading; the mode and flag the forms give are not needed here.</summary>
Public Class ReadingStringOutput
    Public ReadOnly Property Box As Control

    Public Sub New(box As Control, mode As ReadingStringOutputMode, Optional flag As Boolean = True)
        Me.Box = box
    End Sub
End Class
