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
        Private mDisabledBackColor As Color = Color.Empty
        Private mDisabledForeColor As Color = Color.Empty
        Private mBackColor As Color = Color.Empty
        Private mForeColor As Color = Color.Empty
        Private mApplying As Boolean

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

        Public Property DisabledBackColor As Color
            Get
                Return mDisabledBackColor
            End Get
            Set(value As Color)
                mDisabledBackColor = value
                ApplyColors()
            End Set
        End Property

        Public Property DisabledForeColor As Color
            Get
                Return mDisabledForeColor
            End Get
            Set(value As Color)
                mDisabledForeColor = value
                ApplyColors()
            End Set
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                mBackColor = value
                ApplyColors()
            End Set
        End Property

        Public Overrides Property ForeColor As Color
            Get
                Return MyBase.ForeColor
            End Get
            Set(value As Color)
                mForeColor = value
                ApplyColors()
            End Set
        End Property

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            ApplyColors()
            MyBase.OnEnabledChanged(e)
        End Sub

        Private Sub ApplyColors()
            If mApplying Then Return
            mApplying = True
            Try
                Dim back As Color = mBackColor
                Dim fore As Color = mForeColor
                If Not Enabled Then
                    If Not mDisabledBackColor.IsEmpty Then back = mDisabledBackColor
                    If Not mDisabledForeColor.IsEmpty Then fore = mDisabledForeColor
                End If
                MyBase.BackColor = back
                MyBase.ForeColor = fore
                Invalidate()
            Finally
                mApplying = False
            End Try
        End Sub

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
