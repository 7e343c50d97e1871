' Stand-in for the Janus Windows Forms controls: the grid, its layout and format conditions.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Xml.Linq

Namespace Janus.Windows.GridEX

    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum

    ''' <summary>
    ''' This stub's enum has only Near and Center, so every text box here is either left-aligned or
    ''' centred; the library's TextAlignment also has Far, which aligns text to the right.
    ''' </summary>
    Public Enum TextAlignment
        Near
        Center
    End Enum

    ''' <summary>
    ''' Only Equal and NotEqual exist in this stub, so a layout can test a column only for equality
    ''' or inequality; the library's ConditionOperator also has comparisons such as GreaterThan,
    ''' LessThan, Between and Contains.
    ''' </summary>
    Public Enum ConditionOperator
        Equal
        NotEqual
    End Enum

    ''' <summary>
    ''' A grid (a DataGridView) showing the rows of its DataSource (a BindingSource, a DataTable or a
    ''' list of objects) with the columns of its layout, and colouring rows by format conditions.
    ''' </summary>
    Public Class GridEX
        Inherits DataGridView

        Private mDataSource As Object
        Private mBoundList As IList
        Private mLayout As GridEXLayout
        Private mAllowEdit As InheritableBoolean = InheritableBoolean.Default
        Private mAutomaticSort As Boolean = True
        Private mColumnAutoResize As Boolean
        Private ReadOnly mRootTable As GridEXTable
        Private ReadOnly mRowFormatStyle As New GridEXFormatStyle()

        Public Event RowDoubleClick As EventHandler(Of RowActionEventArgs)
        Public Event FormattingRow As EventHandler(Of RowLoadEventArgs)

        Public Sub New()
            mRootTable = New GridEXTable(Me)
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            AllowUserToResizeRows = False
            Me.ReadOnly = True
            MultiSelect = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            RowHeadersVisible = False
            ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            BackgroundColor = SystemColors.Window
            AddHandler mRowFormatStyle.Changed, Sub()
                                                     RowsDefaultCellStyle.Font = mRowFormatStyle.Font
                                                     ApplyRowHeight()
                                                 End Sub
            ApplyFont()
        End Sub

        Public Shadows Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(value As Object)
                mDataSource = value
                Rebind()
            End Set
        End Property

        Public Property DesignTimeLayout As GridEXLayout
            Get
                Return mLayout
            End Get
            Set(value As GridEXLayout)
                mLayout = value
                mRootTable.Load(value)
                Rebind()
            End Set
        End Property

        Public ReadOnly Property RootTable As GridEXTable
            Get
                Return mRootTable
            End Get
        End Property

        ''' <summary>Index of the current row, -1 when there is none.</summary>
        Public Property Row As Integer
            Get
                If CurrentCell Is Nothing Then Return -1
                Return CurrentCell.RowIndex
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Rows.Count Then
                    CurrentCell = Nothing
                Else
                    Dim first As DataGridViewColumn = Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).FirstOrDefault()
                    If first IsNot Nothing Then CurrentCell = Rows(value).Cells(first.Index)
                End If
            End Set
        End Property

        Public Function GetRow(index As Integer) As GridEXRow
            If index < 0 OrElse index >= Rows.Count Then Throw New ArgumentOutOfRangeException(NameOf(index), "The grid has no row " & index & ".")
            Return New GridEXRow(Me, index)
        End Function

        ''' <summary>The value of a column (key matched without regard to case) of the current row.</summary>
        Public Function GetValue(key As String) As Object
            Return GetRow(Row).Cells(key).Value
        End Function

        Public Property AllowEdit As InheritableBoolean
            Get
                Return mAllowEdit
            End Get
            Set(value As InheritableBoolean)
                mAllowEdit = value
                Me.ReadOnly = value <> InheritableBoolean.True
            End Set
        End Property

        Public Property AllowColumnDrag As Boolean
            Get
                Return AllowUserToOrderColumns
            End Get
            Set(value As Boolean)
                AllowUserToOrderColumns = value
            End Set
        End Property

        ''' <summary>
        ''' Only stored, with no effect: this grid has no card view, while in the library's grid
        ''' this setting lets the user resize the cards of that view.
        ''' </summary>
        Public Property AllowCardSizing As Boolean

        Public Property AutomaticSort As Boolean
            Get
                Return mAutomaticSort
            End Get
            Set(value As Boolean)
                mAutomaticSort = value
                For Each c As DataGridViewColumn In Columns
                    c.SortMode = If(value, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
                Next
            End Set
        End Property

        ''' <summary>When set, the columns share the grid's width in the ratio of their widths.</summary>
        Public Property ColumnAutoResize As Boolean
            Get
                Return mColumnAutoResize
            End Get
            Set(value As Boolean)
                mColumnAutoResize = value
                AutoSizeColumnsMode = If(value, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            End Set
        End Property

        ''' <summary>
        ''' Only stored: this grid never shows a group-by box, while the library's grid shows one
        ''' above its column headers when this is set, and the user drags headers into it to group
        ''' the rows.
        ''' </summary>
        Public Property GroupByBoxVisible As Boolean = True

        Public Property ScrollBarWidth As Integer

        Public Property UseCompatibleTextRendering As Boolean

        Public ReadOnly Property RowFormatStyle As GridEXFormatStyle
            Get
                Return mRowFormatStyle
            End Get
        End Property

        ''' <summary>
        ''' Only stored: this grid never groups its rows, so the style is never applied; the
        ''' library's grid uses it to draw its group rows.
        ''' </summary>
        Public ReadOnly Property GroupRowFormatStyle As New GridEXFormatStyle()

        ' A BindingSource given a new list (a new DataTable) changes its columns: bind again then.
        Private Sub OnSourceListChanged(sender As Object, e As ListChangedEventArgs)
            Dim source As BindingSource = TryCast(mDataSource, BindingSource)
            If source IsNot Nothing AndAlso source.List IsNot mBoundList Then Rebind()
        End Sub

        ' Builds the columns of the layout (or of the source when the layout has none) and binds.
        Private Sub Rebind()
            Dim oldSource As BindingSource = TryCast(MyBase.DataSource, BindingSource)
            If oldSource IsNot Nothing Then RemoveHandler oldSource.ListChanged, AddressOf OnSourceListChanged
            MyBase.DataSource = Nothing
            Columns.Clear()
            Dim props As PropertyDescriptorCollection = Nothing
            If mDataSource IsNot Nothing Then props = ListBindingHelper.GetListItemProperties(mDataSource)
            If mRootTable.Columns.Count > 0 Then
                For Each lc As GridEXColumn In mRootTable.Columns
                    Dim prop As PropertyDescriptor = If(props Is Nothing, Nothing, props.Find(lc.Key, True))
                    AddColumn(lc.Key, If(prop Is Nothing, "", prop.Name), lc.Caption, lc.Width, lc.Visible)
                Next
            ElseIf props IsNot Nothing Then
                For Each prop As PropertyDescriptor In props
                    AddColumn(prop.Name, prop.Name, prop.DisplayName, 100, True)
                Next
            End If
            Dim source As BindingSource = TryCast(mDataSource, BindingSource)
            mBoundList = If(source Is Nothing, Nothing, source.List)
            If source IsNot Nothing Then AddHandler source.ListChanged, AddressOf OnSourceListChanged
            If mDataSource IsNot Nothing Then MyBase.DataSource = mDataSource
            ApplyRowHeight()
        End Sub

        Private Sub AddColumn(key As String, member As String, caption As String, width As Integer, visible As Boolean)
            Dim c As New DataGridViewTextBoxColumn()
            c.Name = key
            c.DataPropertyName = member
            c.HeaderText = caption
            c.Width = Math.Max(width, 5)
            c.FillWeight = Math.Max(width, 1)
            c.Visible = visible
            c.SortMode = If(mAutomaticSort, DataGridViewColumnSortMode.Automatic, DataGridViewColumnSortMode.NotSortable)
            Columns.Add(c)
        End Sub

        ' Rows are RootTable.RowHeight high, or as high as their font needs when it is not set.
        Friend Sub ApplyRowHeight()
            If mRootTable Is Nothing Then Return
            Dim height As Integer = mRootTable.RowHeight
            If height <= 0 Then height = If(mRowFormatStyle.Font, Font).Height + 8
            RowTemplate.Height = height
            For Each r As DataGridViewRow In Rows
                r.Height = height
            Next
        End Sub

        Private Sub ApplyFont()
            DefaultCellStyle.Font = Font
            ColumnHeadersDefaultCellStyle.Font = Font
            ColumnHeadersHeight = Font.Height + 8
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            If mRootTable Is Nothing Then Return
            ApplyFont()
            ApplyRowHeight()
        End Sub

        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            ApplyRowHeight()
        End Sub

        Protected Overrides Sub OnRowPrePaint(e As DataGridViewRowPrePaintEventArgs)
            If e.RowIndex >= 0 AndAlso e.RowIndex < Rows.Count Then RaiseEvent FormattingRow(Me, New RowLoadEventArgs(New GridEXRow(Me, e.RowIndex)))
            MyBase.OnRowPrePaint(e)
        End Sub

        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            If e.RowIndex < 0 OrElse e.RowIndex >= Rows.Count Then Return
            Dim row As New GridEXRow(Me, e.RowIndex)
            For Each fc As GridEXFormatCondition In mRootTable.FormatConditions
                If fc.FilterCondition.Matches(row) Then
                    ' The current row keeps a tint of its colour under the selection colour.
                    If Not fc.FormatStyle.BackColor.IsEmpty Then
                        e.CellStyle.BackColor = fc.FormatStyle.BackColor
                        e.CellStyle.SelectionBackColor = Blend(fc.FormatStyle.BackColor, SystemColors.Highlight)
                    End If
                    If Not fc.FormatStyle.ForeColor.IsEmpty Then
                        e.CellStyle.ForeColor = fc.FormatStyle.ForeColor
                        e.CellStyle.SelectionForeColor = fc.FormatStyle.ForeColor
                    End If
                End If
            Next
        End Sub

        Private Shared Function Blend(a As Color, b As Color) As Color
            Return Color.FromArgb((CInt(a.R) + b.R) \ 2, (CInt(a.G) + b.G) \ 2, (CInt(a.B) + b.B) \ 2)
        End Function

        Protected Overrides Sub OnCellDoubleClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellDoubleClick(e)
            If e.RowIndex >= 0 AndAlso e.RowIndex < Rows.Count Then RaiseEvent RowDoubleClick(Me, New RowActionEventArgs(New GridEXRow(Me, e.RowIndex)))
        End Sub

        ' A value that a cell cannot show stays blank instead of opening a message box.
        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            MyBase.OnDataError(False, e)
        End Sub

    End Class

    ''' <summary>Columns and format conditions of the grid's root table, and its row height.</summary>
    Public Class GridEXTable

        Private ReadOnly mGrid As GridEX
        Private mRowHeight As Integer
        Friend ReadOnly Columns As New List(Of GridEXColumn)

        Friend Sub New(grid As GridEX)
            mGrid = grid
        End Sub

        Public Property RowHeight As Integer
            Get
                Return mRowHeight
            End Get
            Set(value As Integer)
                mRowHeight = value
                mGrid.ApplyRowHeight()
            End Set
        End Property

        Public ReadOnly Property FormatConditions As New List(Of GridEXFormatCondition)

        Friend Sub Load(layout As GridEXLayout)
            Columns.Clear()
            FormatConditions.Clear()
            If layout Is Nothing Then Return
            Columns.AddRange(layout.ReadColumns())
            FormatConditions.AddRange(layout.ReadFormatConditions())
        End Sub

    End Class

    Friend Class GridEXColumn
        Public Key As String
        Public Caption As String
        Public Width As Integer
        Public Visible As Boolean
    End Class

    ''' <summary>
    ''' A grid's layout, kept as XML in LayoutString:
    ''' &lt;GridEXLayout&gt;
    '''   &lt;Column Key="stato" Caption="Stato" Width="80" Visible="True" /&gt;
    '''   &lt;FormatCondition BackColor="Red" ForeColor="White"&gt;
    '''     &lt;Condition Column="stato" Operator="Equal" Value="2" /&gt;
    '''   &lt;/FormatCondition&gt;
    ''' &lt;/GridEXLayout&gt;
    ''' Colours are names or #RRGGBB; Operator is Equal or NotEqual.
    ''' </summary>
    Public Class GridEXLayout

        Public Property LayoutString As String

        Private Function Root() As XElement
            If String.IsNullOrWhiteSpace(LayoutString) Then Return New XElement("GridEXLayout")
            Return XElement.Parse(LayoutString)
        End Function

        Friend Function ReadColumns() As List(Of GridEXColumn)
            Dim list As New List(Of GridEXColumn)
            For Each x As XElement In Root().Elements("Column")
                list.Add(New GridEXColumn With {
                    .Key = CStr(x.Attribute("Key")),
                    .Caption = If(CStr(x.Attribute("Caption")), CStr(x.Attribute("Key"))),
                    .Width = If(x.Attribute("Width") Is Nothing, 100, CInt(x.Attribute("Width"))),
                    .Visible = x.Attribute("Visible") Is Nothing OrElse CBool(x.Attribute("Visible"))})
            Next
            Return list
        End Function

        Friend Function ReadFormatConditions() As List(Of GridEXFormatCondition)
            Dim list As New List(Of GridEXFormatCondition)
            For Each x As XElement In Root().Elements("FormatCondition")
                Dim fc As New GridEXFormatCondition()
                fc.FormatStyle.BackColor = ReadColor(x.Attribute("BackColor"))
                fc.FormatStyle.ForeColor = ReadColor(x.Attribute("ForeColor"))
                For Each cx As XElement In x.Elements("Condition")
                    Dim c As New GridEXFilterCondition()
                    c.Column = CStr(cx.Attribute("Column"))
                    If cx.Attribute("Operator") IsNot Nothing Then c.ConditionOperator = CType([Enum].Parse(GetType(ConditionOperator), CStr(cx.Attribute("Operator")), True), ConditionOperator)
                    c.Value1 = CStr(cx.Attribute("Value"))
                    fc.FilterCondition.Conditions.Add(c)
                Next
                list.Add(fc)
            Next
            Return list
        End Function

        Private Shared Function ReadColor(a As XAttribute) As Color
            If a Is Nothing OrElse a.Value = "" Then Return Color.Empty
            Return ColorTranslator.FromHtml(a.Value)
        End Function

    End Class

    ''' <summary>Colours the rows whose values meet all the conditions of its FilterCondition.</summary>
    Public Class GridEXFormatCondition

        Public ReadOnly Property FilterCondition As New GridEXFilterCondition()

        Friend ReadOnly Property FormatStyle As New GridEXFormatStyle()

    End Class

    ''' <summary>A test of one column's value against Value1, and/or a list of such tests that must all hold.</summary>
    Public Class GridEXFilterCondition

        Friend Column As String
        Friend ConditionOperator As ConditionOperator = ConditionOperator.Equal

        Public Property Value1 As Object

        Public ReadOnly Property Conditions As New List(Of GridEXFilterCondition)

        Friend Function Matches(row As GridEXRow) As Boolean
            If Not String.IsNullOrEmpty(Column) Then
                Dim cell As GridEXCell = row.Cells.Find(Column)
                If cell Is Nothing Then Return False
                Dim same As Boolean = ValuesEqual(cell.Value, Value1)
                If same <> (ConditionOperator = ConditionOperator.Equal) Then Return False
            End If
            Return Conditions.All(Function(c) c.Matches(row))
        End Function

        ' Numbers are compared as numbers, anything else as trimmed text without regard to case.
        Friend Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            Dim aNull As Boolean = a Is Nothing OrElse TypeOf a Is DBNull
            Dim bNull As Boolean = b Is Nothing OrElse TypeOf b Is DBNull
            If aNull OrElse bNull Then Return aNull AndAlso bNull
            Dim sa As String = Convert.ToString(a, CultureInfo.InvariantCulture).Trim()
            Dim sb As String = Convert.ToString(b, CultureInfo.InvariantCulture).Trim()
            Dim da, db As Double
            If Double.TryParse(sa, NumberStyles.Float, CultureInfo.InvariantCulture, da) AndAlso
               Double.TryParse(sb, NumberStyles.Float, CultureInfo.InvariantCulture, db) Then Return da = db
            Return String.Equals(sa, sb, StringComparison.OrdinalIgnoreCase)
        End Function

    End Class

    Public Class GridEXFormatStyle

        Private mFont As Font
        Friend Event Changed As EventHandler
        Friend BackColor As Color = Color.Empty
        Friend ForeColor As Color = Color.Empty

        Public Property Font As Font
            Get
                Return mFont
            End Get
            Set(value As Font)
                mFont = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

    End Class

    ''' <summary>A row of the grid; its Cells read the row's data by column key.</summary>
    Public Class GridEXRow

        Private ReadOnly mCells As GridEXCellCollection

        Friend Sub New(grid As GridEX, index As Integer)
            mCells = New GridEXCellCollection(grid, index)
        End Sub

        Public ReadOnly Property Cells As GridEXCellCollection
            Get
                Return mCells
            End Get
        End Property

    End Class

    Public Class GridEXCellCollection

        Private ReadOnly mGrid As GridEX
        Private ReadOnly mIndex As Integer

        Friend Sub New(grid As GridEX, index As Integer)
            mGrid = grid
            mIndex = index
        End Sub

        ''' <summary>The cell of a column or data field, its key matched without regard to case.</summary>
        Default Public ReadOnly Property Item(key As String) As GridEXCell
            Get
                Dim cell As GridEXCell = Find(key)
                If cell Is Nothing Then Throw New ArgumentException("The grid has no column " & key & ".", NameOf(key))
                Return cell
            End Get
        End Property

        Friend Function Find(key As String) As GridEXCell
            Dim item As Object = mGrid.Rows(mIndex).DataBoundItem
            If item IsNot Nothing Then
                Dim prop As PropertyDescriptor = TypeDescriptor.GetProperties(item).Find(key, True)
                If prop IsNot Nothing Then Return New GridEXCell(prop.GetValue(item))
            End If
            For Each c As DataGridViewColumn In mGrid.Columns
                If String.Equals(c.Name, key, StringComparison.OrdinalIgnoreCase) Then Return New GridEXCell(mGrid.Rows(mIndex).Cells(c.Index).Value)
            Next
            Return Nothing
        End Function

    End Class

    Public Class GridEXCell

        Private ReadOnly mValue As Object

        Friend Sub New(value As Object)
            mValue = value
        End Sub

        Public ReadOnly Property Value As Object
            Get
                Return mValue
            End Get
        End Property

    End Class

    Public Class RowActionEventArgs
        Inherits EventArgs

        Friend Sub New(row As GridEXRow)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As GridEXRow

    End Class

    Public Class RowLoadEventArgs
        Inherits EventArgs

        Friend Sub New(row As GridEXRow)
            Me.Row = row
        End Sub

        Public ReadOnly Property Row As GridEXRow

    End Class

End Namespace
