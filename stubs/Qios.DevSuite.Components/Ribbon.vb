' Stand-in for Qios.DevSuite.Components.Ribbon, which no package registry serves: the ribbon is a
' tab control whose pages hold titled panels of buttons.

Namespace Ribbon

    Public Class QRibbon
        Inherits QTabControl
    End Class

    ''' <summary>A page of the ribbon: its panels stand side by side.</summary>
    Public Class QRibbonPage
        Inherits QTabPage
        Implements System.ComponentModel.ISupportInitialize
        Private ReadOnly Flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False}
        Public Sub New()
            Controls.Add(Flow)
        End Sub
        Public ReadOnly Property Items As Control.ControlCollection
            Get
                Return Flow.Controls
            End Get
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A titled group of ribbon items; it grows with its items.</summary>
    Public Class QRibbonPanel
        Inherits GroupBox
        Private ReadOnly Flow As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False, .Location = New Point(3, 16)}
        Public Sub New()
            Height = 80
            Width = 120
            Controls.Add(Flow)
            AddHandler Flow.SizeChanged, Sub() Width = Math.Max(120, Flow.Width + 8)
        End Sub
        Public ReadOnly Property Configuration As New QConfiguration
        Public ReadOnly Property Items As Control.ControlCollection
            Get
                Return Flow.Controls
            End Get
        End Property
        Public Property Title As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property
    End Class

    ''' <summary>A ribbon button: raises ItemActivated when clicked, or opens the menu of its child items.</summary>
    Public Class QRibbonItem
        Inherits QCompositeButton
        Private ReadOnly Menu As New ContextMenuStrip
        Public Property ToolTipText As String
        Public ReadOnly Property ChildItems As ToolStripItemCollection
            Get
                Return Menu.Items
            End Get
        End Property
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If Menu.Items.Count > 0 Then
                Menu.Show(Me, New Point(0, Height))
            Else
                MyBase.OnClick(e)
            End If
        End Sub
    End Class

End Namespace
