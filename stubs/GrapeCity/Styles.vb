' Stand-in for the InputMan control library (GrapeCity.Win.Editors): the enums and the style,
' line, grid, calendar and side-button settings that the designer files set. Nothing draws them;
' each object only holds what it was given.

Public Enum EditMode : Insert : Overwrite : FixedInsert : InsertForcedly : AlwaysInEdit : [Static] : DropDownCalendar : End Enum
Public Enum ValidateModeEx : [Default] : None : Immediate : Validate : Formatted : Caption : NoneRange : Recursive : Totally : End Enum
Public Enum CalendarType : Wareki : Japanese : End Enum
Public Enum LineStyle : None : [Single] : [Double] : Thin : Solid : Dash : Dot : Dots : Dotted : End Enum
Public Enum VerticalFlags : None : Left : Middle : Far : Both : All : DoubleLeft : Dotted : Explicit : Value : End Enum
Public Enum ReflectTitle : None : Auto : Both : Empty : Explicit : OverrideWeekday : SubTitle : Top : Value : [True] : [False] : [Public] : End Enum
Public Enum TextEffect : Flat : End Enum
Public Enum ReadingStringOutputMode : Katakana : Hiragana : FullWidth : End Enum
<Flags> Public Enum WeekFlags
    None = 0 : FirstWeek = 1 : SecondWeek = 2 : ThirdWeek = 4 : FourthWeek = 8 : FifthWeek = 16 : LastWeek = 32 : All = 63
End Enum

''' <summary>A setting object that keeps the values it was made with.</summary>
Public MustInherit Class HeldValues
    Public ReadOnly Property Values As Object()
    Protected Sub New(values As Object())
        Me.Values = values
    End Sub
End Class

Public Class Line
    Inherits HeldValues
    Public Sub New(ParamArray values() As Object)
        MyBase.New(values)
    End Sub
End Class
Public Class Grid
    Inherits HeldValues
    Public Sub New(ParamArray values() As Object)
        MyBase.New(values)
    End Sub
End Class
Public Class SubStyle
    Inherits HeldValues
    Public Sub New(ParamArray values() As Object)
        MyBase.New(values)
    End Sub
End Class
Public Class DayOfWeekStyle
    Inherits HeldValues
    Public Sub New(ParamArray values() As Object)
        MyBase.New(values)
    End Sub
End Class
Public Class WeekdaysStyle
    Inherits HeldValues
    Public Sub New(ParamArray values() As Object)
        MyBase.New(values)
    End Sub
End Class
Public Class YearMonthFormat
    Inherits HeldValues
    Public Sub New(ParamArray values() As Object)
        MyBase.New(values)
    End Sub
End Class
Public Class Bevel
    Inherits HeldValues
    Public Sub New(ParamArray values() As Object)
        MyBase.New(values)
    End Sub
End Class
Public Class Style
    Inherits HeldValues
    Public Sub New(ParamArray values() As Object)
        MyBase.New(values)
    End Sub
End Class

''' <summary>The drop-down calendar settings of a GcDateTime.</summary>
Public Class DropDownCalendar
    Public Property Font As Font
    Public Property HeaderFormat As String
    Public Property UseHeaderFormat As Boolean
    Public Property Lines As Grid
    Public Property Weekdays As WeekdaysStyle
    Public Property CalendarType As CalendarType
    Public Property YearMonthFormat As YearMonthFormat
    Public Property LegendStyle As Style
End Class

''' <summary>A button beside an input control; only its name is kept.</summary>
Public MustInherit Class SideButtonBase
    Public Property Name As String
End Class
Public Class DropDownButton
    Inherits SideButtonBase
End Class
