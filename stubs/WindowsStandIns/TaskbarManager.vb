' Stand-in for Microsoft.WindowsAPICodePack.Taskbar (Windows API Code Pack), which no registry
' serves here: the progress shown on the Windows taskbar button. There is no such button here, so
' the platform is said to be supported and every call keeps nothing.
Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Enum TaskbarProgressBarState
        NoProgress = 0
        Indeterminate = 1
    End Enum

    Public Class TaskbarManager

        Public Shared ReadOnly Property IsPlatformSupported As Boolean = True

        Public Shared ReadOnly Property Instance As TaskbarManager = New TaskbarManager()

        Public Sub SetProgressState(ByVal state As TaskbarProgressBarState, ByVal windowHandle As System.IntPtr)
        End Sub

        Public Sub SetProgressValue(ByVal currentValue As Integer, ByVal maximumValue As Integer, ByVal windowHandle As System.IntPtr)
        End Sub

    End Class

End Namespace
