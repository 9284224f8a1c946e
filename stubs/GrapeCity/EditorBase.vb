' Stand-in for the InputMan control library (GrapeCity.Win.Editors): the common base of GcDateTime,
' GcMask and GcNumber. Each is a TextBox that shows its value as text. Text that is set, or typed
' and then left, is read into the value (before the form's LostFocus handlers run) and shown
' again in the control's own layout; text that cannot be read stays as it is, with no value, so
' the callers' checks can mark it.

Public MustInherit Class EditorBase
    Inherits TextBox
    Implements ISupportInitialize

    Protected Sub New(container As IContainer)
        If container IsNot Nothing Then container.Add(Me)
    End Sub

    ''' <summary>Reads text into the value; False (and no value) when it cannot.</summary>
    Protected MustOverride Function ReadText(text As String) As Boolean

    ''' <summary>The text that shows the current value in the control's layout.</summary>
    Protected MustOverride Function ShownText() As String

    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(value As String)
            MyBase.Text = If(ReadText(If(value, "")), ShownText(), value)
        End Set
    End Property

    ''' <summary>Shows the value again, after it or the layout changed.</summary>
    Protected Friend Sub ShowValue()
        MyBase.Text = ShownText()
    End Sub

    Protected Overrides Sub OnEnter(e As EventArgs)
        MyBase.OnEnter(e)
        If IsBlank() Then MyBase.Text = "" Else SelectAll()
    End Sub

    ''' <summary>True when nothing is entered: the blank pattern is then cleared for typing.</summary>
    Protected Overridable Function IsBlank() As Boolean
        Return False
    End Function

    ' What was typed becomes the value first, so the form's LostFocus handler sees it.
    Protected Overrides Sub OnLostFocus(e As EventArgs)
        Text = MyBase.Text
        MyBase.OnLostFocus(e)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        ShowValue()
    End Sub
End Class
