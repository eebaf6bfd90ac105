' Searches the control tree depth first for the name of the first focused descendant, falling back
' to the user control's own name when none is found.
Imports System.ComponentModel

<ToolboxItem(True)> Public Class ctl_MKDXUserControl

    Public Function ActiveControlName(ctl_main As Control) As String
        If Not ctl_main Is Me AndAlso ctl_main.Focused Then
            ActiveControlName = ctl_main.Name
        Else
            For Each co_control As Control In ctl_main.Controls
                Dim FromIteration = ActiveControlName(co_control)
                If FromIteration.Length > 0 Then
                    Return FromIteration
                End If
            Next
            ' Only the outermost call, on Me, falls back to its own name; inner calls return an
            ' empty string so that the parent keeps searching.
            If ctl_main Is Me Then
                ActiveControlName = ctl_main.Name
            Else
                ActiveControlName = ""
            End If
        End If
    End Function
End Class
