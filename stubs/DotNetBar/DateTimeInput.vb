' Stand-in for the DevComponents DotNetBar control library (commercial, not to be had here):
' the date input, built on the Windows Forms DateTimePicker, with an empty state.
Imports DevComponents.DotNetBar

Namespace DevComponents.Editors.DateTimeAdv

    ''' <summary>A date field. Text is the value as the culture's short date, or "" while empty;
    ''' assigning a date text sets the value, assigning "" empties it.</summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize

        Private _empty As Boolean = True
        Private _allowEmpty As Boolean = True

        Public Sub New()
            MyBase.Format = DateTimePickerFormat.Custom
            CustomFormat = " "
            ' Under Mono the drop-down calendar keeps the focus while it sets the value, and picking
            ' the day it already shows sets none: a day picked there ends the empty state.
            Dim calendar = TryCast(GetType(DateTimePicker).GetField("month_calendar", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(Me), MonthCalendar)
            If calendar IsNot Nothing Then AddHandler calendar.DateSelected, Sub(sender, e) If _empty Then Me.Value = MyBase.Value
        End Sub

        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonDropDown As New InputButtonSettings
        Public Property MonthCalendar As New MonthCalendarSettings
        Public Property IsPopupCalendarOpen As Boolean
        Public Property Style As eDotNetBarStyle
        Private _format As eDateTimePickerFormat = eDateTimePickerFormat.Short

        Public Shadows Property Format As eDateTimePickerFormat
            Get
                Return _format
            End Get
            Set(value As eDateTimePickerFormat)
                _format = value
                If Not _empty Then ShowPattern(If(value = eDateTimePickerFormat.Long, Globalization.DateTimeFormatInfo.CurrentInfo.LongDatePattern, Globalization.DateTimeFormatInfo.CurrentInfo.ShortDatePattern))
            End Set
        End Property

        ''' <summary>Shows the value in this pattern, or nothing with " ". The format stays Custom: under
        ''' Mono a change of Format makes the handle anew, and a focused field then takes no more keys.</summary>
        Private Sub ShowPattern(pattern As String)
            CustomFormat = pattern
            Invalidate()
        End Sub

        ''' <summary>Without an empty state the field starts with today's date.</summary>
        Public Property AllowEmptyState As Boolean
            Get
                Return _allowEmpty
            End Get
            Set(value As Boolean)
                _allowEmpty = value
                If Not value AndAlso _empty Then Me.Value = Date.Today
            End Set
        End Property

        Public Shadows Property Value As Date
            Get
                Return If(_empty, Date.MinValue, MyBase.Value)
            End Get
            Set(value As Date)
                _empty = False
                Format = _format
                MyBase.Value = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(_empty, "", MyBase.Value.ToShortDateString())
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) AndAlso _allowEmpty Then
                    _empty = True
                    ShowPattern(" ")
                ElseIf Not String.IsNullOrEmpty(value) Then
                    Me.Value = Date.Parse(value)
                End If
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            If _empty AndAlso Focused Then Me.Value = MyBase.Value
            MyBase.OnValueChanged(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
