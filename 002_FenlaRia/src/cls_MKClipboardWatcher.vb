' Hooks a hidden native window into the Windows clipboard viewer chain and raises
' ClipboardContentChanged whenever the clipboard changes. Each chain message is passed on to the
' next viewer, whose handle is kept in mNextClipBoardViewerHWnd. Dispose unlinks the window from
' the chain and destroys the handle.
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

Public Class cls_MKClipboardWatcher
    Inherits NativeWindow
    Implements IDisposable

    ''' <summary>
    ''' The constructor is private, so this shared instance is created when the class is first used
    ''' and registers the window at that time.
    ''' </summary>
    Public Shared Shadows ClipboardWatcher As New cls_MKClipboardWatcher

    Public Shadows Event ClipboardContentChanged As EventHandler

    <DllImport("user32")> _
    Private Shared Function SetClipboardViewer(ByVal hWnd As IntPtr) As IntPtr
    End Function

    <DllImport("user32")> _
    Private Shared Function ChangeClipboardChain(ByVal HWnd As IntPtr, ByVal HWndNext As IntPtr) As Boolean
    End Function

    <DllImport("user32")> _
    Private Shared Function SendMessage(ByVal HWnd As IntPtr, ByVal Msg As Int32, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As Int64
    End Function

    ''' <summary>
    ''' Holds the next viewer in the chain, as returned by SetClipboardViewer. It is updated when
    ''' that viewer leaves the chain.
    ''' </summary>
    Private mNextClipBoardViewerHWnd As IntPtr = IntPtr.Zero

    Private Const WM_DRAWCLIPBOARD As Int32 = &H308
    Private Const WM_CHANGECBCHAIN As Int32 = &H30D

    Private disposedValue As Boolean = False        ' So that multiple disposals can be called.

    Private Sub New()
        ' Creates a window handle with default parameters and no visible form, so WndProc receives
        ' the clipboard messages.
        MyBase.CreateHandle(New CreateParams)
        mNextClipBoardViewerHWnd = SetClipboardViewer(Handle)
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_DRAWCLIPBOARD
                RaiseEvent ClipboardContentChanged(Me, EventArgs.Empty)
                ' Forwarding after raising the event lets later viewers in the chain see the
                ' change too.
                SendMessage(mNextClipBoardViewerHWnd, m.Msg, m.WParam, m.LParam)

            Case WM_CHANGECBCHAIN
                ' If the removed window is our direct successor, we link to its successor in
                ' LParam. Otherwise the notice is passed down the chain.
                If m.WParam = mNextClipBoardViewerHWnd Then
                    mNextClipBoardViewerHWnd = m.LParam
                Else
                    SendMessage(mNextClipBoardViewerHWnd, m.Msg, m.WParam, m.LParam)
                End If
        End Select

        MyBase.WndProc(m)
    End Sub

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The guard ensures the chain is unlinked and the handle destroyed only once, even if
        ' Dispose is called repeatedly.
        If Not Me.disposedValue Then
            ChangeClipboardChain(Me.Handle, mNextClipBoardViewerHWnd)
            MyBase.DestroyHandle()
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
