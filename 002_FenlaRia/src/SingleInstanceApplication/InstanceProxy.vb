Imports System.Security.Permissions
Namespace SingleInstanceApplication
''' <summary>
''' Kleine Klasse innerhalb von SingleInstanceApplication, die zum Aufruf des Callbacks der ersten Instanz verwendet wird
''' </summary>
''' <remarks></remarks>
<Serializable(), PermissionSet(SecurityAction.Demand, Name:="FullTrust")>
Friend Class InstanceProxy
    Inherits MarshalByRefObject

    ''' <summary>
    ''' Shared, so each call overwrites the values of the previous one within this application
    ''' domain.
    ''' </summary>
    Private Shared m_IsFirstInstance As Boolean

    Public Shared Property IsFirstInstance As Boolean
        Get
            Return m_IsFirstInstance
        End Get
        Friend Set(value As Boolean)
            m_IsFirstInstance = value
        End Set
    End Property

    Private Shared m_CommandLineArgs As String()

    Public Shared Property CommandLineArgs As String()
        Get
            Return m_CommandLineArgs
        End Get
        Friend Set(value As String())
            m_CommandLineArgs = value
        End Set
    End Property


    ''' <summary>
    ''' Aufruf des Callbacks
    ''' </summary>
    ''' <param name="isFirstInstance__1"></param>
    ''' <param name="commandLineArgs__2"></param>
    ''' <remarks></remarks>
    Public Sub SetCommandLineArgs(isFirstInstance__1 As Boolean, commandLineArgs__2 As String())
        ' As a MarshalByRefObject, this runs through a proxy when called from another application
        ' domain, so the values land in the domain that created the object.
        IsFirstInstance = isFirstInstance__1
        CommandLineArgs = commandLineArgs__2
    End Sub
End Class
End Namespace
