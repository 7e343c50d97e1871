' Stand-in for the Janus Windows Forms controls: text box, integer up-down and multi-column combo.
Imports System.ComponentModel
Imports Janus.Windows.GridEX

Namespace Janus.Windows.GridEX.EditControls

    ''' <summary>A text box with alignment and colours of its own for the disabled state.</summary>
    Public Class EditBox
        Inherits TextBox

        Private mDisabledBackColor As Color = Color.Empty
        Private mDisabledForeColor As Color = Color.Empty
        Private mBackColor As Color = Color.Empty
        Private mForeColor As Color = Color.Empty
        Private mApplying As Boolean
        Private Const WM_PAINT As Integer = &HF

        Public Property TextAlignment As TextAlignment
            Get
                Return If(TextAlign = HorizontalAlignment.Center, TextAlignment.Center, TextAlignment.Near)
            End Get
            Set(value As TextAlignment)
                TextAlign = If(value = TextAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left)
            End Set
        End Property

        ''' <summary>
        ''' Only stored: the box in this stub draws no button, while the library's EditBox can show
        ''' one beside its text and draws that button's caption in this font.
        ''' </summary>
        Public Property ButtonFont As Font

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

        ' While disabled the box shows the disabled colours; the colours set by the program are kept
        ' and come back when it is enabled again.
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
            Invalidate()
        End Sub

        ' A disabled text box draws its text grey whatever its colours: the text is drawn again in
        ' DisabledForeColor over it.
        Protected Overrides Sub WndProc(ByRef m As Message)
            MyBase.WndProc(m)
            If m.Msg = WM_PAINT AndAlso Not Enabled AndAlso Not mDisabledForeColor.IsEmpty Then
                Using g As Graphics = CreateGraphics()
                    Dim area As Rectangle = ClientRectangle
                    Using b As New SolidBrush(MyBase.BackColor)
                        g.FillRectangle(b, area)
                    End Using
                    Dim flags As TextFormatFlags = TextFormatFlags.TextBoxControl Or TextFormatFlags.NoPrefix
                    If Multiline Then flags = flags Or TextFormatFlags.WordBreak Else flags = flags Or TextFormatFlags.SingleLine
                    If TextAlign = HorizontalAlignment.Center Then flags = flags Or TextFormatFlags.HorizontalCenter
                    If TextAlign = HorizontalAlignment.Right Then flags = flags Or TextFormatFlags.Right
                    area.Inflate(-1, 0)
                    TextRenderer.DrawText(g, Text, Font, area, mDisabledForeColor, flags)
                End Using
            End If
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
            Finally
                mApplying = False
            End Try
        End Sub

    End Class

    ''' <summary>
    ''' An up-down box for whole numbers. Text can be typed into (also late-bound, with
    ''' SelectionStart and SelectionLength); Value reads the typed text, kept within Minimum and Maximum.
    ''' </summary>
    Public Class IntegerUpDown
        Inherits NumericUpDown

        Public Sub New()
            DecimalPlaces = 0
        End Sub

        Public Shadows Property Value As Integer
            Get
                Dim typed As Integer
                If Integer.TryParse(Text.Trim(), typed) Then Return Clamp(typed)
                Return CInt(MyBase.Value)
            End Get
            Set(value As Integer)
                MyBase.Value = Clamp(value)
                Text = CStr(Clamp(value))
            End Set
        End Property

        Public Shadows Property Minimum As Integer
            Get
                Return CInt(MyBase.Minimum)
            End Get
            Set(value As Integer)
                MyBase.Minimum = value
            End Set
        End Property

        Public Shadows Property Maximum As Integer
            Get
                Return CInt(MyBase.Maximum)
            End Get
            Set(value As Integer)
                MyBase.Maximum = value
            End Set
        End Property

        Public Property TextAlignment As TextAlignment
            Get
                Return If(TextAlign = HorizontalAlignment.Center, TextAlignment.Center, TextAlignment.Near)
            End Get
            Set(value As TextAlignment)
                TextAlign = If(value = TextAlignment.Center, HorizontalAlignment.Center, HorizontalAlignment.Left)
            End Set
        End Property

        ' The typed text goes straight into the edit area, so that it can also be emptied.
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Dim box As TextBoxBase = EditArea()
                If box Is Nothing Then
                    MyBase.Text = value
                Else
                    box.Text = value
                End If
            End Set
        End Property

        Public Property SelectionStart As Integer
            Get
                Dim box As TextBoxBase = EditArea()
                Return If(box Is Nothing, 0, box.SelectionStart)
            End Get
            Set(value As Integer)
                Dim box As TextBoxBase = EditArea()
                If box IsNot Nothing Then box.SelectionStart = value
            End Set
        End Property

        Public Property SelectionLength As Integer
            Get
                Dim box As TextBoxBase = EditArea()
                Return If(box Is Nothing, 0, box.SelectionLength)
            End Get
            Set(value As Integer)
                Dim box As TextBoxBase = EditArea()
                If box IsNot Nothing Then box.SelectionLength = value
            End Set
        End Property

        Private Function Clamp(v As Integer) As Integer
            Return Math.Min(Math.Max(v, Minimum), Maximum)
        End Function

        Private Function EditArea() As TextBoxBase
            For Each c As Control In Controls
                If TypeOf c Is TextBoxBase Then Return DirectCast(c, TextBoxBase)
            Next
            Return Nothing
        End Function

    End Class

    ''' <summary>
    ''' A drop-down list of the rows of its DataSource: it shows DisplayMember, and the layout's
    ''' columns in the open list; Value is the chosen row's ValueMember. Member names are matched
    ''' without regard to case.
    ''' </summary>
    Public Class MultiColumnCombo
        Inherits ComboBox
        Implements ISupportInitialize

        Private Class Entry
            Public Item As Object
            Public Text As String
            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        Private mDataSource As Object
        Private mBoundList As IBindingList
        Private mDisplayMember As String = ""
        Private mValueMember As String = ""
        Private mLayout As GridEXLayout
        Private mLayoutColumns As New List(Of GridEXColumn)
        Private mLastValue As Object
        Private mInitializing As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            DrawMode = DrawMode.OwnerDrawFixed
        End Sub

        Public Shadows Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(value As Object)
                If mBoundList IsNot Nothing Then RemoveHandler mBoundList.ListChanged, AddressOf OnListChanged
                mDataSource = value
                mBoundList = TryCast(value, IBindingList)
                If mBoundList IsNot Nothing Then AddHandler mBoundList.ListChanged, AddressOf OnListChanged
                FillItems()
            End Set
        End Property

        Public Shadows Property DisplayMember As String
            Get
                Return mDisplayMember
            End Get
            Set(value As String)
                mDisplayMember = If(value, "")
                FillItems()
            End Set
        End Property

        Public Shadows Property ValueMember As String
            Get
                Return mValueMember
            End Get
            Set(value As String)
                mValueMember = If(value, "")
                FillItems()
            End Set
        End Property

        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return mLayout
            End Get
            Set(value As GridEXLayout)
                mLayout = value
                mLayoutColumns = If(value Is Nothing, New List(Of GridEXColumn), value.ReadColumns().Where(Function(c) c.Visible).ToList())
                Invalidate()
            End Set
        End Property

        ''' <summary>The chosen row's ValueMember, Nothing when no row is chosen.</summary>
        Public Property Value As Object
            Get
                Dim e As Entry = TryCast(SelectedItem, Entry)
                If e Is Nothing Then Return Nothing
                Return Field(e.Item, mValueMember)
            End Get
            Set(value As Object)
                Dim found As Integer = -1
                If value IsNot Nothing AndAlso Not TypeOf value Is DBNull Then
                    For i As Integer = 0 To Items.Count - 1
                        If GridEXFilterCondition.ValuesEqual(Field(DirectCast(Items(i), Entry).Item, mValueMember), value) Then
                            found = i
                            Exit For
                        End If
                    Next
                End If
                SelectedIndex = found
                CheckValueChanged()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInitializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInitializing = False
            FillItems()
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            FillItems()
        End Sub

        Private Sub FillItems()
            If mInitializing Then Return
            Dim keep As Object = Value
            BeginUpdate()
            Try
                Items.Clear()
                Dim list As IList = If(mDataSource Is Nothing, Nothing, TryCast(ListBindingHelper.GetList(mDataSource, ""), IList))
                If list IsNot Nothing Then
                    For Each item As Object In list
                        Dim text As Object = Field(item, mDisplayMember)
                        Items.Add(New Entry With {.Item = item, .Text = If(text Is Nothing, "", Convert.ToString(text))})
                    Next
                End If
            Finally
                EndUpdate()
            End Try
            If keep IsNot Nothing Then
                Value = keep
            Else
                SelectedIndex = -1
                CheckValueChanged()
            End If
        End Sub

        ' The value of a member of a row, the member's name matched without regard to case.
        Private Shared Function Field(item As Object, member As String) As Object
            If item Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(member) Then Return item
            Dim prop As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(member, True)
            Return If(prop Is Nothing, Nothing, prop.GetValue(item))
        End Function

        Private Sub CheckValueChanged()
            Dim current As Object = Value
            If Object.Equals(current, mLastValue) Then Return
            mLastValue = current
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            CheckValueChanged()
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            ItemHeight = Font.Height + 2
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            DropDownWidth = Math.Max(Width, mLayoutColumns.Sum(Function(c) c.Width))
            MyBase.OnDropDown(e)
        End Sub

        ' The closed box shows DisplayMember; the open list shows the layout's visible columns.
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            ' The open list draws each row's column texts side by side with no header row and with
            ' no column captions, while the library's combo opens a grid that shows the columns
            ' under their captions.
            e.DrawBackground()
            If e.Index >= 0 AndAlso e.Index < Items.Count Then
                Dim entry As Entry = DirectCast(Items(e.Index), Entry)
                Dim color As Color = If((e.State And DrawItemState.Selected) = DrawItemState.Selected, SystemColors.HighlightText, ForeColor)
                Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
                If (e.State And DrawItemState.ComboBoxEdit) = DrawItemState.ComboBoxEdit OrElse mLayoutColumns.Count = 0 Then
                    TextRenderer.DrawText(e.Graphics, entry.Text, e.Font, e.Bounds, color, flags)
                Else
                    Dim x As Integer = e.Bounds.Left
                    For Each c As GridEXColumn In mLayoutColumns
                        Dim v As Object = Field(entry.Item, c.Key)
                        Dim r As New Rectangle(x, e.Bounds.Top, If(c Is mLayoutColumns.Last(), e.Bounds.Right - x, c.Width), e.Bounds.Height)
                        TextRenderer.DrawText(e.Graphics, If(v Is Nothing, "", Convert.ToString(v)), e.Font, r, color, flags)
                        x += c.Width
                    Next
                End If
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub

    End Class

End Namespace
