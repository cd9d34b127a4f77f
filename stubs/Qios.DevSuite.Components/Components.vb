' Stand-in for Qios.DevSuite.Components, which no package registry serves: plain Windows Forms
' controls with only the members that Rental DVD's designers and forms use. Appearance and
' configuration members only hold what is set.

Public Enum QPartDirection
    Horizontal
    Vertical
End Enum

Public Enum QColorStyle
    None
    Solid
    VerticalGradient
    HorizontalGradient
    TransparentPale
End Enum

Public Enum QBaseShapeType
    None
    SquareCorners
    Bevel
End Enum

Public Class QMargin
    Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
        Me.Left = left
        Me.Top = top
        Me.Right = right
        Me.Bottom = bottom
    End Sub
    Public Property Left As Integer
    Public Property Top As Integer
    Public Property Right As Integer
    Public Property Bottom As Integer
End Class

Public Class QFontStyle
    Public Sub New(ByVal bold As Boolean, ByVal italic As Boolean, ByVal underline As Boolean, ByVal strikeout As Boolean)
        Me.Bold = bold
        Me.Italic = italic
        Me.Underline = underline
        Me.Strikeout = strikeout
    End Sub
    Public Property Bold As Boolean
    Public Property Italic As Boolean
    Public Property Underline As Boolean
    Public Property Strikeout As Boolean
End Class

Public Class QShape
    Inherits System.ComponentModel.Component
    Public Property ClonedBaseShapeType As QBaseShapeType
End Class

Public Class QAppearance
    Public Property BackgroundStyle As QColorStyle
    Public Property Shape As QShape
End Class

''' <summary>The configuration of a part: it holds what the designer sets.</summary>
Public Class QConfiguration
    Public Property Direction As QPartDirection
    Public Property MinimumSize As Size
    Public Property Margin As QMargin
    Public Property FontStyleHot As QFontStyle
    Public ReadOnly Property Appearance As New QAppearance
    Public ReadOnly Property BalloonWindowAppearance As New QAppearance
    Public ReadOnly Property ItemAreaConfiguration As QConfiguration
        Get
            If mItemArea Is Nothing Then mItemArea = New QConfiguration
            Return mItemArea
        End Get
    End Property
    Public ReadOnly Property ButtonConfiguration As QConfiguration
        Get
            If mButton Is Nothing Then mButton = New QConfiguration
            Return mButton
        End Get
    End Property
    Private mItemArea As QConfiguration
    Private mButton As QConfiguration
End Class

Public Class QCompositeEventArgs
    Inherits EventArgs
End Class

Public Class QColorSchemeSettings
    Public Property CurrentTheme As String
    Public Property InheritCurrentThemeFromWindows As Boolean
End Class

Public Class QGlobalColorSchemeManager
    Inherits System.ComponentModel.Component
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        container.Add(Me)
    End Sub
    Public ReadOnly Property [Global] As New QColorSchemeSettings
End Class

Public Class QPanel
    Inherits Panel
    Public ReadOnly Property Appearance As New QAppearance
End Class

Public Class QButton
    Inherits Button
End Class

Public Class QComboBox
    Inherits ComboBox
End Class

Public Class QTabControl
    Inherits TabControl
    Implements System.ComponentModel.ISupportInitialize
    Public Property PersistGuid As Guid
    Public ReadOnly Property TabStripTopConfiguration As New QConfiguration
    Public Property ActiveTabPage As TabPage
        Get
            Return SelectedTab
        End Get
        Set(ByVal value As TabPage)
            SelectedTab = value
        End Set
    End Property
    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class QTabPage
    Inherits TabPage
    Public Property ButtonOrder As Integer
    Public Property PersistGuid As Guid
End Class

''' <summary>A caption among the items of a ribbon panel.</summary>
Public Class QCompositeText
    Inherits Label
    Public Sub New()
        AutoSize = True
        Padding = New Padding(0, 6, 0, 0)
    End Sub
    Public ReadOnly Property Configuration As New QConfiguration
    Public Property Title As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
        End Set
    End Property
End Class

''' <summary>A button that raises ItemActivated when clicked.</summary>
Public Class QCompositeButton
    Inherits Button
    Public Event ItemActivated(ByVal sender As Object, ByVal e As QCompositeEventArgs)
    Public Sub New()
        AutoSize = True
    End Sub
    Public ReadOnly Property Configuration As New QConfiguration
    Public Property Title As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
        End Set
    End Property
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        RaiseEvent ItemActivated(Me, New QCompositeEventArgs)
    End Sub
End Class

''' <summary>An entry of a ribbon item's menu; raises ItemActivated when clicked.</summary>
Public Class QCompositeMenuItem
    Inherits ToolStripMenuItem
    Public Event ItemActivated(ByVal sender As Object, ByVal e As QCompositeEventArgs)
    Public Property Title As String
        Get
            Return Text
        End Get
        Set(ByVal value As String)
            Text = value
        End Set
    End Property
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        RaiseEvent ItemActivated(Me, New QCompositeEventArgs)
    End Sub
End Class

''' <summary>Hosts another control among the items of a ribbon panel.</summary>
Public Class QCompositeItemControl
    Inherits Panel
    Public ReadOnly Property Configuration As New QConfiguration
    Public Property Control As Control
        Get
            If Controls.Count = 0 Then Return Nothing
            Return Controls(0)
        End Get
        Set(ByVal value As Control)
            Controls.Clear()
            value.Dock = DockStyle.Fill
            Controls.Add(value)
        End Set
    End Property
    Public Property ControlSize As Size
        Get
            Return Size
        End Get
        Set(ByVal value As Size)
            Size = value
        End Set
    End Property
End Class

''' <summary>Shows a tooltip on the controls it listens to.</summary>
Public Class QCompositeBalloon
    Inherits ToolTip
    Public ReadOnly Property Configuration As New QConfiguration
    Public Sub AddListener(ByVal control As Control, ByVal text As String)
        SetToolTip(control, text)
    End Sub
End Class
