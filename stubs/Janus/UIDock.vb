' Stand-in for the Janus Windows Forms controls: docking panels on plain Windows Forms.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Janus.Windows.UI

    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum

End Namespace

Namespace Janus.Windows.UI.Dock

    Public Enum PanelDockStyle
        Top
        Bottom
        Right
        Fill
    End Enum

    Public Enum PanelGroupStyle
        [Default]
        Custom
        HorizontalTiles
    End Enum

    ''' <summary>Common part of a panel and a group: an Id, a border and an optional caption.</summary>
    Public MustInherit Class UIPanelBase
        Inherits Panel
        Implements ISupportInitialize

        Private mCaptionVisible As InheritableBoolean = InheritableBoolean.Default

        ' Share of the parent group's length, as the designer's panel info gives it.
        Friend TileSize As Integer

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
            UpdatePadding()
        End Sub

        Public Property Id As Guid

        Public Property CaptionVisible As InheritableBoolean
            Get
                Return mCaptionVisible
            End Get
            Set(value As InheritableBoolean)
                mCaptionVisible = value
                UpdatePadding()
                Invalidate()
            End Set
        End Property

        Friend Overridable ReadOnly Property HasFrame As Boolean
            Get
                Return True
            End Get
        End Property

        Private ReadOnly Property ShowsCaption As Boolean
            Get
                Return HasFrame AndAlso mCaptionVisible <> InheritableBoolean.False
            End Get
        End Property

        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return Font.Height + 9
            End Get
        End Property

        Private Sub UpdatePadding()
            If Not HasFrame Then
                Padding = New Padding(0)
            ElseIf ShowsCaption Then
                Padding = New Padding(1, 1 + CaptionHeight, 1, 1)
            Else
                Padding = New Padding(1)
            End If
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            UpdatePadding()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not HasFrame Then Return
            If ShowsCaption Then
                Dim r As New Rectangle(1, 1, Width - 2, CaptionHeight)
                Using b As New SolidBrush(SystemColors.ActiveCaption)
                    e.Graphics.FillRectangle(b, r)
                End Using
                TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(r.X + 4, r.Y, r.Width - 8, r.Height), SystemColors.ActiveCaptionText,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End If
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    ''' <summary>A docking panel: shows its InnerContainer filling it, under the caption.</summary>
    Public Class UIPanel
        Inherits UIPanelBase

        Private mInnerContainer As UIPanelInnerContainer

        Public Property InnerContainer As UIPanelInnerContainer
            Get
                Return mInnerContainer
            End Get
            Set(value As UIPanelInnerContainer)
                If mInnerContainer IsNot Nothing AndAlso mInnerContainer IsNot value Then Controls.Remove(mInnerContainer)
                mInnerContainer = value
                If value IsNot Nothing Then
                    If value.Parent IsNot Me Then Controls.Add(value)
                    value.Dock = DockStyle.Fill
                End If
            End Set
        End Property

        Public Overrides Sub EndInit()
            If mInnerContainer IsNot Nothing Then mInnerContainer.Dock = DockStyle.Fill
        End Sub

    End Class

    ''' <summary>A group of panels tiled one after the other, with sizes in the designer's ratio.</summary>
    Public Class UIPanelGroup
        Inherits UIPanelBase

        Private ReadOnly mPanels As UIPanelCollection
        Private Const Gap As Integer = 4

        ' Set by the manager once the panel info is applied: until then the designer's places stay.
        Friend Arranged As Boolean
        Friend SideBySide As Boolean

        Public Sub New()
            mPanels = New UIPanelCollection(Me)
        End Sub

        Friend Overrides ReadOnly Property HasFrame As Boolean
            Get
                Return False
            End Get
        End Property

        Public Property GroupStyle As PanelGroupStyle = PanelGroupStyle.Default

        Public Property StaticGroup As Boolean

        Public ReadOnly Property Panels As UIPanelCollection
            Get
                Return mPanels
            End Get
        End Property

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If Not Arranged Then Return
            Dim shown As List(Of UIPanelBase) = mPanels.Where(Function(p) p.Visible).ToList()
            If shown.Count = 0 Then Return
            Dim area As Rectangle = DisplayRectangle
            Dim total As Integer = If(SideBySide, area.Width, area.Height) - Gap * (shown.Count - 1)
            Dim weights As Integer = shown.Sum(Function(p) Math.Max(p.TileSize, 0))
            Dim pos As Integer = If(SideBySide, area.Left, area.Top)
            For i As Integer = 0 To shown.Count - 1
                Dim length As Integer
                If i = shown.Count - 1 Then
                    length = If(SideBySide, area.Right, area.Bottom) - pos
                ElseIf weights > 0 Then
                    length = CInt(Math.Round(total * Math.Max(shown(i).TileSize, 0) / weights))
                Else
                    length = total \ shown.Count
                End If
                length = Math.Max(length, 0)
                If SideBySide Then
                    shown(i).SetBounds(pos, area.Top, length, area.Height)
                Else
                    shown(i).SetBounds(area.Left, pos, area.Width, length)
                End If
                pos += length + Gap
            Next
        End Sub

    End Class

    ''' <summary>The area of a panel that holds its controls.</summary>
    Public Class UIPanelInnerContainer
        Inherits Panel
    End Class

    Public Class UIPanelCollection
        Inherits Collection(Of UIPanelBase)

        Private ReadOnly mGroup As UIPanelGroup

        Friend Sub New(group As UIPanelGroup)
            mGroup = group
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As UIPanelBase)
            MyBase.InsertItem(index, item)
            If mGroup IsNot Nothing AndAlso item.Parent IsNot mGroup Then mGroup.Controls.Add(item)
        End Sub

    End Class

    ''' <summary>
    ''' Docks the panels of a form as the designer's panel info says: each panel by its Id to the
    ''' top, bottom, right or the rest of the form, and each group's panels tiled in their ratio.
    ''' </summary>
    Public Class UIPanelManager
        Inherits Component
        Implements ISupportInitialize

        Private Class DockInfo
            Public Dock As PanelDockStyle
            Public Size As Size
            Public GroupStyle As PanelGroupStyle?
            Public ParentId As Guid?
            Public TileSize As Integer
        End Class

        Private ReadOnly mPanels As New UIPanelCollection(Nothing)
        Private ReadOnly mInfo As New Dictionary(Of Guid, DockInfo)
        Private mInitializing As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ContainerControl As ContainerControl

        Public ReadOnly Property Panels As UIPanelCollection
            Get
                Return mPanels
            End Get
        End Property

        Public Sub BeginPanelInfo()
            mInfo.Clear()
        End Sub

        ''' <summary>
        ''' The visible argument is ignored in this stub, so a panel that the info marks hidden
        ''' stays shown, while Janus hides it.
        ''' </summary>
        Public Sub AddDockPanelInfo(id As Guid, dockStyle As PanelDockStyle, size As Size, visible As Boolean)
            mInfo(id) = New DockInfo With {.Dock = dockStyle, .Size = size}
        End Sub

        ''' <summary>
        ''' Visible is ignored here too, so a hidden group still shows, unlike Janus, which hides
        ''' it.
        ''' </summary>
        Public Sub AddDockPanelInfo(id As Guid, groupStyle As PanelGroupStyle, dockStyle As PanelDockStyle, staticGroup As Boolean, size As Size, visible As Boolean)
            mInfo(id) = New DockInfo With {.Dock = dockStyle, .Size = size, .GroupStyle = groupStyle}
        End Sub

        ''' <summary>
        ''' Visible is ignored for a child panel as well, so a child marked hidden keeps its tile,
        ''' whereas Janus hides it.
        ''' </summary>
        Public Sub AddDockPanelInfo(id As Guid, parentId As Guid, size As Integer, visible As Boolean)
            mInfo(id) = New DockInfo With {.ParentId = parentId, .TileSize = size}
        End Sub

        ''' <summary>
        ''' Floating panel info is dropped in this stub, so such a panel is never shown floating,
        ''' while Janus shows it in a floating window at the given location and size.
        ''' </summary>
        Public Sub AddFloatingPanelInfo(id As Guid, location As Point, size As Size, visible As Boolean)
        End Sub

        ''' <summary>
        ''' A floating group's info is dropped in the same way, unlike Janus, which shows the group
        ''' floating at the given location and size.
        ''' </summary>
        Public Sub AddFloatingPanelInfo(id As Guid, groupStyle As PanelGroupStyle, staticGroup As Boolean, location As Point, size As Size, visible As Boolean)
        End Sub

        Public Sub EndPanelInfo()
            If Not mInitializing Then ApplyPanelInfo()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInitializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInitializing = False
            ApplyPanelInfo()
        End Sub

        Private Sub ApplyPanelInfo()
            For Each panel As UIPanelBase In mPanels
                Dim info As DockInfo = Nothing
                If Not mInfo.TryGetValue(panel.Id, info) Then Continue For
                If ContainerControl IsNot Nothing AndAlso panel.Parent IsNot ContainerControl Then ContainerControl.Controls.Add(panel)
                Select Case info.Dock
                    Case PanelDockStyle.Top
                        panel.Height = info.Size.Height
                        panel.Dock = DockStyle.Top
                    Case PanelDockStyle.Bottom
                        panel.Height = info.Size.Height
                        panel.Dock = DockStyle.Bottom
                    Case PanelDockStyle.Right
                        panel.Width = info.Size.Width
                        panel.Dock = DockStyle.Right
                    Case PanelDockStyle.Fill
                        panel.Dock = DockStyle.Fill
                        ' Controls dock from the last in z-order: the filling one must come last.
                        panel.BringToFront()
                End Select
                Dim group As UIPanelGroup = TryCast(panel, UIPanelGroup)
                If group IsNot Nothing Then ArrangeGroup(group, info)
            Next
        End Sub

        Private Sub ArrangeGroup(group As UIPanelGroup, info As DockInfo)
            If info.GroupStyle.HasValue Then group.GroupStyle = info.GroupStyle.Value
            For Each child As UIPanelBase In group.Panels
                Dim childInfo As DockInfo = Nothing
                If mInfo.TryGetValue(child.Id, childInfo) AndAlso childInfo.ParentId.HasValue Then child.TileSize = childInfo.TileSize
                child.Dock = DockStyle.None
            Next
            ' Horizontal tiles are stacked top to bottom; other groups keep the direction in which
            ' the designer placed their panels.
            group.SideBySide = group.GroupStyle <> PanelGroupStyle.HorizontalTiles AndAlso
                group.Panels.Count > 1 AndAlso group.Panels.Any(Function(p) p.Left <> group.Panels(0).Left) AndAlso
                group.Panels.All(Function(p) p.Top = group.Panels(0).Top)
            group.Arranged = True
            group.PerformLayout()
        End Sub

    End Class

End Namespace
