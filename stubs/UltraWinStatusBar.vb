' Stand-in for Infragistics.Win.UltraWinStatusBar, a commercial control that no registry serves:
' a small status bar whose panels are a label for text or a progress bar.
Imports System.Collections.Generic

Namespace Global.Infragistics.Win.UltraWinStatusBar

    Public Enum PanelStyle
        Text
        ProgressBar
    End Enum

    Public Enum PanelSizingMode
        [Default]
        Spring
    End Enum

    Public Class UltraStatusBar
        Inherits Control

        Public ReadOnly Panels As New UltraStatusPanelsCollection(Me)

        Public Sub New()
            Dock = DockStyle.Bottom
        End Sub
    End Class

    Public Class UltraStatusPanelsCollection
        Private _bar As UltraStatusBar
        Private _panels As New List(Of UltraStatusPanel)

        Friend Sub New(ByVal bar As UltraStatusBar)
            _bar = bar
        End Sub

        ''' <summary>
        ''' Spring panels fill what the others leave; the others stand at the right in their order.
        ''' </summary>
        Public Sub AddRange(ByVal panels() As UltraStatusPanel)
            For Each panel As UltraStatusPanel In panels
                _panels.Add(panel)
                _bar.Controls.Add(panel.Control)
            Next
        End Sub

        Default Public ReadOnly Property Item(ByVal key As String) As UltraStatusPanel
            Get
                Return _panels.Find(Function(p) p.Key = key)
            End Get
        End Property
    End Class

    Public Class UltraStatusPanel
        Friend Control As Control = New Label With {.Dock = DockStyle.Right, .TextAlign = ContentAlignment.MiddleLeft}
        Public Key As String
        Public ReadOnly ProgressBarInfo As New ProgressBarInfo(Me)

        Public WriteOnly Property SizingMode() As PanelSizingMode
            Set(ByVal Value As PanelSizingMode)
                Control.Dock = If(Value = PanelSizingMode.Spring, DockStyle.Fill, DockStyle.Right)
            End Set
        End Property

        Public WriteOnly Property Style() As PanelStyle
            Set(ByVal Value As PanelStyle)
                ' Only a switch to ProgressBar takes effect, and it shows only if made before
                ' AddRange puts the control on the bar. The new bar keeps the label's dock, width
                ' and visibility but not its text, whereas an UltraStatusPanel's Style can change
                ' either way at any time.
                If Value = PanelStyle.ProgressBar Then
                    Control = New ProgressBar With {.Dock = Control.Dock, .Width = Control.Width, .Visible = Control.Visible}
                End If
            End Set
        End Property

        Public Property Visible() As Boolean
            Get
                Return Control.Visible
            End Get
            Set(ByVal Value As Boolean)
                Control.Visible = Value
            End Set
        End Property

        Public Property Width() As Integer
            Get
                Return Control.Width
            End Get
            Set(ByVal Value As Integer)
                Control.Width = Value
            End Set
        End Property

        Public Property Text() As String
            Get
                Return Control.Text
            End Get
            Set(ByVal Value As String)
                Control.Text = Value
            End Set
        End Property
    End Class

    Public Class ProgressBarInfo
        Private _panel As UltraStatusPanel

        Friend Sub New(ByVal panel As UltraStatusPanel)
            _panel = panel
        End Sub

        Public WriteOnly Property Value() As Integer
            Set(ByVal Value As Integer)
                CType(_panel.Control, ProgressBar).Value = Value
            End Set
        End Property
    End Class

End Namespace
