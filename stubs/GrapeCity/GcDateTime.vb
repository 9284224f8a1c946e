' Stand-in for the InputMan control library (GrapeCity.Win.Editors): GcDateTime, a date input
' control. It shows its date through its fields in the order they were added, "__" for each part
' of the date while empty: "__ __年__月__日" empty, "令和 05年04月01日" filled. It reads era dates
' ("令和 05年04月01日", "R05/04/01", "R050401") and Western ones ("2023/04/01", "20230401"); a layout
' without a day field takes the first of the month.

Public Class GcDateTime
    Inherits EditorBase

    ' ja-JP under the Japanese calendar: era names and era years.
    Private Shared ReadOnly Wareki As CultureInfo = MakeWareki()
    Private _value As DateTime?

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub

    Public ReadOnly Property Fields As New DateFieldCollection(Me)
    Public ReadOnly Property SideButtons As New List(Of SideButtonBase)
    Public ReadOnly Property DropDownCalendar As New DropDownCalendar
    Public Property EditMode As EditMode
    Public Property ValidateMode As ValidateModeEx

    ''' <summary>The date; Nothing when empty.</summary>
    Public Property Value As DateTime?
        Get
            Return _value
        End Get
        Set(value As DateTime?)
            _value = value
            ShowValue()
        End Set
    End Property

    Protected Overrides Function IsBlank() As Boolean
        Return Not _value.HasValue AndAlso Not (MyBase.Text Like "*#*")
    End Function

    Private Shared Function MakeWareki() As CultureInfo
        Dim culture As New CultureInfo("ja-JP", False)
        culture.DateTimeFormat.Calendar = New JapaneseCalendar()
        Return culture
    End Function

    Protected Overrides Function ShownText() As String
        If Fields Is Nothing Then Return ""
        Dim shown = ""
        For Each field In Fields
            If field.Pattern Is Nothing Then
                shown &= DirectCast(field, DateLiteralField).Text
            Else
                shown &= If(_value.HasValue, _value.Value.ToString(field.Pattern, Wareki), "__")
            End If
        Next
        Return shown
    End Function

    Protected Overrides Function ReadText(text As String) As Boolean
        _value = Nothing
        If Fields Is Nothing Then Return False
        Dim typed = StrConv(text, VbStrConv.Narrow).Trim()

        ' Nothing but placeholders, spaces and the literals: empty.
        Dim rest = typed.Replace("_", "").Replace(" ", "")
        For Each literal In Fields.OfType(Of DateLiteralField)()
            If Not String.IsNullOrEmpty(literal.Text) Then rest = rest.Replace(literal.Text, "")
        Next
        If rest = "" Then Return True

        ' The era leads, by name, by its first character, or by its letter (M, T, S, H, R).
        Dim calendar = Wareki.DateTimeFormat.Calendar
        Dim head = Regex.Match(typed, "^[^\d\s_]*").Value, era = 0
        For Each e In calendar.Eras
            Dim name = Wareki.DateTimeFormat.GetEraName(e)
            If head = name OrElse head = name.Substring(0, 1) OrElse (e <= 5 AndAlso head.ToUpperInvariant() = "MTSHR".Substring(e - 1, 1)) Then era = e
        Next
        If era = 0 AndAlso head <> "" Then Return False

        ' One number for each of year, month and day that the layout shows; digits in one run are
        ' split into them (a four-digit year when no era is given).
        Dim count = Fields.Where(Function(f) f.Pattern IsNot Nothing AndAlso TypeOf f IsNot DateEraField).Count()
        Dim numbers = Regex.Matches(typed.Substring(head.Length), "\d+").Cast(Of Match)().Select(Function(m) m.Value).ToList()
        Dim yearLength = If(era = 0, 4, 2)
        If numbers.Count = 1 AndAlso count > 1 AndAlso numbers(0).Length = yearLength + 2 * (count - 1) Then
            Dim run = numbers(0)
            numbers = Enumerable.Range(0, count).Select(Function(i) If(i = 0, run.Substring(0, yearLength), run.Substring(yearLength + 2 * i - 2, 2))).ToList()
        End If
        If count < 2 OrElse numbers.Count <> count OrElse (era = 0 AndAlso numbers(0).Length <> 4) Then Return False

        Try
            Dim day = If(count > 2, CInt(numbers(2)), 1)
            Dim read = If(era = 0, New DateTime(CInt(numbers(0)), CInt(numbers(1)), day),
                          calendar.ToDateTime(CInt(numbers(0)), CInt(numbers(1)), day, 0, 0, 0, 0, era))
            If read < calendar.MinSupportedDateTime Then Return False
            _value = read
            Return True
        Catch ex As ArgumentException
            Return False
        End Try
    End Function
End Class

''' <summary>The fields of a GcDateTime, shown in the order they were added.</summary>
Public Class DateFieldCollection
    Inherits List(Of DateField)

    Private ReadOnly owner As GcDateTime

    Friend Sub New(owner As GcDateTime)
        Me.owner = owner
    End Sub

    Public Shadows Sub AddRange(fields As DateField())
        MyBase.AddRange(fields)
        owner.ShowValue()
    End Sub
End Class
