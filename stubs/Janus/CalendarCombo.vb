' Stand-in for the Janus Windows Forms controls: the date and time picker.
Imports System.Globalization

Namespace Janus.Windows.CalendarCombo

    Public Enum DateFormat
        [Short]
        Dayname
    End Enum

    ''' <summary>
    ''' A date picker (a DateTimePicker): Value keeps the whole date and time assigned to it, and
    ''' Checked says whether a date is given.
    ''' </summary>
    Public Class CalendarCombo
        Inherits DateTimePicker

        Private mDateFormat As DateFormat = DateFormat.Short

        Private Const WM_KEYDOWN As Integer = &H100
        Private Const WM_CHAR As Integer = &H102
        Private Const WM_LBUTTONDOWN As Integer = &H201
        Private Const WM_LBUTTONDBLCLK As Integer = &H203

        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub

        ''' <summary>Short shows the date; Dayname shows the day's name, the date and the time.</summary>
        Public Property DateFormat As DateFormat
            Get
                Return mDateFormat
            End Get
            Set(value As DateFormat)
                mDateFormat = value
                If value = DateFormat.Dayname Then
                    CustomFormat = "ddd " & CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " HH:mm"
                    Format = DateTimePickerFormat.Custom
                Else
                    Format = DateTimePickerFormat.Short
                End If
            End Set
        End Property

        Public ReadOnly Property DropDownCalendar As New DropDownCalendarSettings()

        Public Property Nullable As Boolean

        Public Property ShowNullButton As Boolean

        Public Property TodayButtonText As String = ""

        ''' <summary>When set, the date shows but neither the mouse nor the keyboard changes it.</summary>
        Public Property [ReadOnly] As Boolean

        ' Kept for the designers; the picker keeps its own colours when disabled.
        Public Property DisabledBackColor As Color

        Public Property DisabledForeColor As Color

        Protected Overrides Sub WndProc(ByRef m As Message)
            If [ReadOnly] Then
                Select Case m.Msg
                    Case WM_KEYDOWN, WM_CHAR, WM_LBUTTONDOWN, WM_LBUTTONDBLCLK
                        Return
                End Select
            End If
            MyBase.WndProc(m)
        End Sub

    End Class

    Public Class DropDownCalendarSettings

        Public Property Name As String = ""

    End Class

End Namespace
