' Shared helpers for WinForms data binding and for inspecting the host application. The
' BindingSource methods look up a column's PropertyDescriptor through ITypedList and use
' BindingSource.Find to move to or report a matching row, swallowing any exception.
' ListColumnNames builds a bracketed, comma-separated column list from a DataTable, filtered by
' optional lists and a comparison table. GetApplicationType walks the call stack to see which UI
' framework's Application.Run is active.
Imports System.Runtime.CompilerServices
Imports System.Data.SqlDbType
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class cls_MKClientSupport
    ''' <summary>
    ''' Restricted to value types. On a missing column or any exception the position is left
    ''' unchanged.
    ''' </summary>
    Public Shared Sub SetBindingSourcePosition(Of T As Structure)(ByRef objBS As BindingSource, ByVal ColumnName As String, ByVal Value As T)
        Try
            ' Item returns Nothing when no property has that name, which the next check handles.
            Dim oProperty As PropertyDescriptor = CType(objBS, ITypedList).GetItemProperties(Nothing).Item(ColumnName)

            If Not oProperty Is Nothing Then
                objBS.Position = objBS.Find(oProperty, Value)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when Find located a row. A missing column gives False, and an exception
    ''' falls through to the end of the function, which returns False by default.
    ''' </summary>
    Public Shared Function SetBindingSourcePosition(ByRef objBS As BindingSource, ByVal ColumnName As String, ByVal Value As String) As Boolean
        Try
            Dim oProperty As PropertyDescriptor = CType(objBS, ITypedList).GetItemProperties(Nothing).Item(ColumnName)
            If Not oProperty Is Nothing Then
                Dim tmpPosition As Integer = objBS.Find(oProperty, Value)
                objBS.Position = objBS.Find(oProperty, Value)
                If tmpPosition > -1 Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If

        Catch
        End Try
    End Function

    ''' <summary>
    ''' Returns the index of the first matching row. It returns -1 when the column is unknown, no
    ''' row matches, or an exception occurs.
    ''' </summary>
    Public Shared Function GetBindingSourcePosition(ByRef objBS As BindingSource, ByVal ColumnName As String, ByVal Value As String) As Integer
        Dim Position As Integer = -1

        Try
            Dim oProperty As PropertyDescriptor = CType(objBS, ITypedList).GetItemProperties(Nothing).Item(ColumnName)
            If Not oProperty Is Nothing Then
                Position = objBS.Find(oProperty, Value)
            End If
        Catch
        End Try

        Return Position
    End Function

    Public Shared Function ListColumnNames(ByVal dt As DataTable, Optional Blacklist() As String = Nothing, Optional Whitelist() As String = Nothing, Optional dt_Comp As DataTable = Nothing) As String
        Dim tmpString As String = ""

        Dim tmpAddComme As Boolean = True
        For Each objColumn As DataColumn In dt.Columns
            ' The blacklist is checked first, so a name in both lists is dropped. Empty arrays act
            ' like Nothing.
            If Not Blacklist Is Nothing AndAlso Blacklist.Length > 0 Then
                If Blacklist.Contains(objColumn.ColumnName) Then Continue For
            End If

            If Not Whitelist Is Nothing AndAlso Whitelist.Length > 0 Then
                If Whitelist.Contains(objColumn.ColumnName) = False Then Continue For
            End If

            ' With a comparison table, only columns present in both tables are kept.
            If Not dt_Comp Is Nothing Then
                If cls_MKSQLDataAccess.HasColumn(dt_Comp, objColumn.ColumnName) = False Then
                    Continue For
                End If
            End If

            ' Only kept columns reach this point, so no comma precedes the first one. For columns
            ' A and B the result is "[A] " CRLF, then TAB ", [B] " CRLF.
            If tmpAddComme Then
                tmpAddComme = False
            Else
                tmpString &= vbTab & ", "
            End If
            tmpString &= "[" & objColumn.ColumnName & "] " & vbCrLf
        Next

        Return tmpString
    End Function

    Public Enum enm_Application_Type
        Console = 0
        WinForms = 1
        Wpf = 2
    End Enum

    Public Shared Function GetApplicationType() As enm_Application_Type
        Dim st As New StackTrace

        ' Frames are scanned from the innermost call outward, and the first Application.Run found
        ' decides the result. With no match, Console is returned.
        For Each objFrame In st.GetFrames
            Dim tmpAssembly As String = objFrame.GetMethod.DeclaringType.Assembly.GetName.Name
            Dim tmpClass As String = objFrame.GetMethod.DeclaringType.FullName
            Dim tmpFunction As String = objFrame.GetMethod.Name

            If tmpAssembly = "PresentationFramework" And tmpClass = "System.Windows.Application" And tmpFunction = "Run" Then
                Return enm_Application_Type.Wpf
            ElseIf tmpAssembly = "System.Windows.Forms" And tmpClass = "System.Windows.Forms.Application" And tmpFunction = "Run" Then
                Return enm_Application_Type.WinForms
            End If
        Next

        Return enm_Application_Type.Console
    End Function
End Class
