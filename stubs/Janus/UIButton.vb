' Stand-in for the Janus Windows Forms controls: the button.

Namespace Janus.Windows.EditControls

    ''' <summary>A plain button whose StateStyles.FormatStyle.BackColor colours it.</summary>
    Public Class UIButton
        Inherits Button

        Private ReadOnly mStateStyles As ButtonStateStyles

        Public Sub New()
            mStateStyles = New ButtonStateStyles(Me)
        End Sub

        Public ReadOnly Property StateStyles As ButtonStateStyles
            Get
                Return mStateStyles
            End Get
        End Property

        ''' <summary>
        ''' UseThemes is only stored in this stub and changes nothing in how the button is drawn,
        ''' whereas Janus uses it to choose themed drawing.
        ''' </summary>
        Public Property UseThemes As Boolean = True

    End Class

    Public Class ButtonStateStyles

        Private ReadOnly mFormatStyle As ButtonFormatStyle

        Friend Sub New(owner As UIButton)
            mFormatStyle = New ButtonFormatStyle(owner)
        End Sub

        Public ReadOnly Property FormatStyle As ButtonFormatStyle
            Get
                Return mFormatStyle
            End Get
        End Property

    End Class

    Public Class ButtonFormatStyle

        Private ReadOnly mOwner As UIButton
        Private mBackColor As Color = Color.Empty

        Friend Sub New(owner As UIButton)
            mOwner = owner
        End Sub

        ''' <summary>The button's colour; an empty colour (Nothing) gives back the normal one.</summary>
        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(value As Color)
                mBackColor = value
                If value.IsEmpty Then
                    mOwner.ResetBackColor()
                    mOwner.UseVisualStyleBackColor = True
                Else
                    mOwner.BackColor = value
                End If
            End Set
        End Property

    End Class

End Namespace
