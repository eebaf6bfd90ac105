' Carries the result of a single-instance check to handlers: whether this process is the first
' instance, plus the command-line arguments handed over. Only this assembly can construct it, and
' only the arguments remain writable afterwards.
Namespace SingleInstanceApplication
Public Class InstanceCallbackEventArgs
    Inherits EventArgs

    Private m_IsFirstInstance As Boolean

    Public Property IsFirstInstance As Boolean
        Get
            Return m_IsFirstInstance
        End Get
        Private Set(value As Boolean)
            m_IsFirstInstance = value
        End Set
    End Property

    Private m_CommandLineArgs As String()

    Public Property CommandLineArgs As String()
        Get
            Return m_CommandLineArgs
        End Get
        Set(value As String())
            m_CommandLineArgs = value
        End Set
    End Property

    Friend Sub New(isFirstInstance__1 As Boolean, commandLineArgs__2 As String())
        IsFirstInstance = isFirstInstance__1
        CommandLineArgs = commandLineArgs__2
    End Sub

End Class
End Namespace
