' Stand-in for the Windows API Code Pack, which no package registry here serves and which needs
' the Windows 7 taskbar. Only what RalviLio calls is here. It keeps the state it is given so that
' the program's taskbar calls can be seen; nothing is drawn.
Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Enum TaskbarProgressBarState
        NoProgress = 0
        Indeterminate = 1
        Normal = 2
        [Error] = 4
        Paused = 8
    End Enum

End Namespace
