' Stand-in for the InputMan control library (GrapeCity.Win.Editors): GcNumber, a number input
' control. It holds a Decimal (Nothing when empty), shown in the layout given to Fields.SetFields:
' "###,###,###,##0.00,,,-," gives the digits (grouped, two decimals; a number shows at least one
' integer digit), then the positive prefix and suffix and the negative prefix and suffix. As in
' the real control, a minus sign the layout has no text for and decimals past its places are not
' taken, and a number beyond MinValue, MaxValue or Fields.IntegerPart.MaxDigits digits is moved
' to the nearest bound. Text that is no number stays as typed, with no value.

Public Class GcNumber
    Inherits EditorBase

    Private _value As Decimal?

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub

    Public ReadOnly Property Fields As New NumberFieldCollection(Me)
    Public ReadOnly Property SideButtons As New List(Of SideButtonBase)
    Public Property NegativeColor As Color
    Public Property MinValue As Decimal = Decimal.MinValue
    Public Property MaxValue As Decimal = Decimal.MaxValue

    ''' <summary>The number; Nothing when empty.</summary>
    Public Property Value As Decimal?
        Get
            Return _value
        End Get
        Set(value As Decimal?)
            _value = value
            ShowValue()
        End Set
    End Property

    Protected Overrides Function ShownText() As String
        If Fields Is Nothing OrElse Not _value.HasValue Then Return ""
        Dim number = _value.Value, f = Fields
        Dim format = If(f.Grouping, "#,0", "0") & If(f.Decimals > 0, "." & New String("0"c, f.Decimals), "")
        Dim digits = Math.Abs(number).ToString(format, CultureInfo.InvariantCulture)
        Return If(number < 0, f.NegativePrefix & digits & f.NegativeSuffix, f.PositivePrefix & digits & f.PositiveSuffix)
    End Function

    Protected Overrides Function ReadText(text As String) As Boolean
        _value = Nothing
        If Fields Is Nothing Then Return False
        Dim typed = StrConv(text, VbStrConv.Narrow).Replace("_", "").Trim(), number As Decimal
        If typed = "" Then Return True
        If Not Decimal.TryParse(typed, NumberStyles.Number, CultureInfo.InvariantCulture, number) Then Return False
        Dim f = Fields, scale = CDec(10 ^ f.Decimals)
        If f.NegativePrefix & f.NegativeSuffix = "" Then number = Math.Abs(number)
        number = Math.Truncate(number * scale) / scale
        Dim largest = CDec(10 ^ f.IntegerPart.MaxDigits) - 1 / scale
        _value = Math.Min(Math.Min(MaxValue, largest), Math.Max(Math.Max(MinValue, -largest), number))
        Return True
    End Function
End Class

''' <summary>The layout of a GcNumber.</summary>
Public Class NumberFieldCollection
    Private ReadOnly owner As GcNumber
    ' Group separators and the number of decimals, and the sign texts around the digits.
    Friend Grouping As Boolean = True, Decimals As Integer = 0
    Friend PositivePrefix As String = "", PositiveSuffix As String = "", NegativePrefix As String = "-", NegativeSuffix As String = ""

    Friend Sub New(owner As GcNumber)
        Me.owner = owner
    End Sub

    Public ReadOnly Property IntegerPart As New NumberIntegerPartField

    ''' <summary>Sets the layout: "format,positive prefix,positive suffix,negative prefix,negative suffix".</summary>
    Public Sub SetFields(layout As String)
        Dim parts = layout.Split(","c), n = parts.Length - 4
        Dim digits = String.Join(",", parts, 0, n), point = digits.IndexOf("."c)
        Grouping = digits.Substring(0, If(point < 0, digits.Length, point)).Contains(",")
        Decimals = If(point < 0, 0, digits.Length - point - 1)
        PositivePrefix = parts(n) : PositiveSuffix = parts(n + 1) : NegativePrefix = parts(n + 2) : NegativeSuffix = parts(n + 3)
        owner.ShowValue()
    End Sub
End Class

''' <summary>The integer part of a GcNumber's layout.</summary>
Public Class NumberIntegerPartField
    Public Property MinDigits As Integer = 1
    Public Property MaxDigits As Integer = 15
End Class
