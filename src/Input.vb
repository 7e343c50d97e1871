''' <summary>
''' Tells how long the operator has left the terminal alone: an application message filter notes
''' the time of every keyboard and mouse message that reaches the program.
''' </summary>
Public Class Input
    Implements IMessageFilter

    Private mUltimoInput As Date = Now

    Public Sub New()
        Application.AddMessageFilter(Me)
    End Sub

    ''' <summary>
    ''' Whole seconds since the last keyboard or mouse input in the program.
    ''' </summary>
    Public Function GetLastInputTime() As Integer
        Return CInt(Math.Floor(Now.Subtract(mUltimoInput).TotalSeconds))
    End Function

    Private Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        ' WM_KEYFIRST..WM_KEYLAST and WM_MOUSEFIRST..WM_MOUSELAST
        If (m.Msg >= &H100 And m.Msg <= &H109) Or (m.Msg >= &H200 And m.Msg <= &H20E) Then
            mUltimoInput = Now
        End If
        Return False
    End Function
End Class
