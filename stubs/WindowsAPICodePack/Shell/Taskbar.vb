' Stand-in for the taskbar part of the Windows API Code Pack, which no package registry here serves
' and which needs the Windows 7 taskbar. Only the members RalviLio calls are here. Each call is
' kept as state on the manager, per window where the call names one, so the program's taskbar
' work can be seen; nothing is drawn.
Imports System.Collections.Generic
Imports System.Drawing

Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public NotInheritable Class TaskbarManager
        Private Shared ReadOnly _instance As New TaskbarManager()
        Private ReadOnly _thumbnailToolBars As New ThumbnailToolBarManager()

        Public ReadOnly ProgressStates As New Dictionary(Of IntPtr, TaskbarProgressBarState)
        Public ReadOnly ProgressValues As New Dictionary(Of IntPtr, Integer)
        Public OverlayIcon As Icon
        Public OverlayText As String

        Private Sub New()
        End Sub

        ''' <summary>The stand-in stands for a taskbar that takes every call.</summary>
        Public Shared ReadOnly Property IsPlatformSupported As Boolean
            Get
                Return True
            End Get
        End Property

        Public Shared ReadOnly Property Instance As TaskbarManager
            Get
                Return _instance
            End Get
        End Property

        Public ReadOnly Property ThumbnailToolBars As ThumbnailToolBarManager
            Get
                Return _thumbnailToolBars
            End Get
        End Property

        Public Sub SetProgressState(state As TaskbarProgressBarState, windowHandle As IntPtr)
            ProgressStates(windowHandle) = state
        End Sub

        ''' <summary>The value is kept as a percentage of maximumValue.</summary>
        Public Sub SetProgressValue(currentValue As Integer, maximumValue As Integer, windowHandle As IntPtr)
            ProgressValues(windowHandle) = currentValue * 100 \ maximumValue
            If Not ProgressStates.ContainsKey(windowHandle) OrElse ProgressStates(windowHandle) = TaskbarProgressBarState.NoProgress Then
                ProgressStates(windowHandle) = TaskbarProgressBarState.Normal
            End If
        End Sub

        ''' <summary>Nothing for the icon clears the overlay.</summary>
        Public Sub SetOverlayIcon(icon As Icon, accessibilityText As String)
            OverlayIcon = icon
            OverlayText = If(icon Is Nothing, Nothing, accessibilityText)
        End Sub
    End Class

    Public NotInheritable Class ThumbnailToolBarManager
        Public ReadOnly Buttons As New Dictionary(Of IntPtr, List(Of ThumbnailToolBarButton))

        Friend Sub New()
        End Sub

        Public Sub AddButtons(windowHandle As IntPtr, ParamArray buttons As ThumbnailToolBarButton())
            Me.Buttons(windowHandle) = New List(Of ThumbnailToolBarButton)(buttons)
        End Sub
    End Class

    Public Class ThumbnailToolBarButton
        Public Event Click As EventHandler(Of ThumbnailButtonClickedEventArgs)
        Public ReadOnly Property Icon As Icon
        Public ReadOnly Property Tooltip As String

        Public Sub New(icon As Icon, tooltip As String)
            Me.Icon = icon
            Me.Tooltip = tooltip
        End Sub

        ''' <summary>What the taskbar does when the user clicks the button.</summary>
        Public Sub PerformClick(windowHandle As IntPtr)
            RaiseEvent Click(Me, New ThumbnailButtonClickedEventArgs(windowHandle, Me))
        End Sub
    End Class

    Public Class ThumbnailButtonClickedEventArgs
        Inherits EventArgs
        Public ReadOnly Property WindowHandle As IntPtr
        Public ReadOnly Property ThumbnailButton As ThumbnailToolBarButton

        Public Sub New(windowHandle As IntPtr, button As ThumbnailToolBarButton)
            Me.WindowHandle = windowHandle
            ThumbnailButton = button
        End Sub
    End Class

End Namespace
