' Extends the DevExpress grid control with settings persistence, drag-to-scroll on a single
' GridView, and shared helpers for selected and grouped rows. Loading and saving are delegated to
' a setting handler, and its four events are re-raised with this control as sender. Settings load
' at most once, through LoadSettings or the handler's main-form-load event, both guarded by
' _SettingsLoaded. Settings are saved on SaveSettings and on every view removal. The control's
' MouseDown caches the sole GridView so the view's MouseDown can set Allow_Popup, and it also
' resets the vertical origin that MouseMove uses for drag scrolling.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Windows.Forms
Imports FenlaRia
Imports System.Runtime.InteropServices
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraTreeList.ViewInfo

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXGrid
    Inherits DevExpress.XtraGrid.GridControl
    Implements IDDSettingHandler(Of ctl_MKDXGrid)

    ' Gleicher Part fast in allen Settinghandler!
    Dim WithEvents _SettingHandler As New IDDSettingHandler(Of ctl_MKDXGrid).cls_DDSettingHandler(Me)
    ''' <summary>
    ''' Set to True before the load call in both paths, so a later LoadSettings returns True without
    ''' reloading, even if the first load reported failure.
    ''' </summary>
    Dim _SettingsLoaded As Boolean = False

    ''' <summary>
    ''' Shared by all instances; Handle_Load applies it only when it is not Nothing, so it must be
    ''' set before the grid loads.
    ''' </summary>
    Public Shared Default_GridFont As System.Drawing.Font

    ''' <summary>
    ''' Event nach LoadFunction
    ''' </summary>
    ''' <remarks></remarks>
    Public Event DDAfterLoadSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).SettingEventArg_WithResult) Implements IDDSettingHandler(Of ctl_MKDXGrid).DDAfterLoadSettings

    ''' <summary>
    ''' Event nach der SaveFunction, wenn gespeichert werden sollte
    ''' </summary>
    ''' <remarks></remarks>
    Public Event DDAfterSaveSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).SettingEventArg_WithResult) Implements IDDSettingHandler(Of ctl_MKDXGrid).DDAfterSaveSettings

    Public Event DDBeforeLoadSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).SettingEventArg_WithCancelOption) Implements IDDSettingHandler(Of ctl_MKDXGrid).DDBeforeLoadSettings
    Public Event DDBeforeSaveSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).SettingEventArg_WithCancelOption) Implements IDDSettingHandler(Of ctl_MKDXGrid).DDBeforeSaveSettings

    ''' <summary>
    ''' Keeps only non-negative handles, which dropping group rows, and returns them in descending
    ''' order. Example: selected {-1, 5, 2} gives {5, 2}. A caller that deletes rows in this order
    ''' removes higher handles before lower ones.
    ''' </summary>
    Public Shared Function GetGridViewSelectedDataRowHandles(ByRef gv As GridView) As Integer()
        Dim IntAry() As Integer = gv.GetSelectedRows
        Dim sel As New ArrayList
        For Each SelHandle As Integer In IntAry
            If SelHandle >= 0 Then sel.Add(SelHandle)
        Next
        ' ToArray returns an untyped Array that is assigned to Integer() by implicit conversion.
        Dim newIntAry() As Integer = sel.ToArray(GetType(Integer))
        Array.Sort(newIntAry)
        Array.Reverse(newIntAry)
        Return newIntAry
    End Function

    ''' <summary>
    ''' Gibt die DataRows der GridView vorwärts zurück
    ''' </summary>
    ''' <param name="gv"></param>
    ''' <remarks></remarks>
    Public Shared Function GetGridViewSelectedDataRows(ByRef gv As DevExpress.XtraGrid.Views.Grid.GridView) As ArrayList
        Dim tmp As New ArrayList
        ' Rows come back in the descending handle order of the helper. The late-bound .Row
        ' requires each view row to expose a Row member, such as a DataRowView.
        For Each SelRowHandle In GetGridViewSelectedDataRowHandles(gv)
            tmp.Add(gv.GetRow(SelRowHandle).Row)
        Next
        Return tmp
    End Function

    ''' <summary>
    ''' Walks a group depth-first and recurses into nested groups, appending only the data row
    ''' objects to childRows. A handle that is not a group row leaves the list unchanged.
    ''' </summary>
    Public Shared Sub getChildRows(View As GridView _
                                  , ByVal groupRowHandle As Integer _
                                  , ByVal childRows As ArrayList)
        If View.IsGroupRow(groupRowHandle) Then

            For ChildRowIndex As Integer = 0 To View.GetChildRowCount(groupRowHandle) - 1

                Dim childHandle As Integer = View.GetChildRowHandle(groupRowHandle, ChildRowIndex)

                If View.IsGroupRow(childHandle) Then

                    getChildRows(View, childHandle, childRows)

                Else

                    Dim row As Object = View.GetRow(childHandle)

                    ' rows mit dem gleichen value nur einmal
                    If childRows.Contains(row) = False Then
                        childRows.Add(row)
                    End If

                End If
            Next ChildRowIndex

        End If
    End Sub

    ''' <summary>
    ''' Gets the passed gridview's child's DataRows if the passed GroupRowHandle is a groupRow.
    ''' If not Nothing is returned.
    ''' </summary>
    ''' <param name="gv"></param>
    ''' <param name="GroupRowHandle">Must be group row!</param>
    ''' <returns>ArrayList of DataRows</returns>
    ''' <remarks></remarks>
    Public Shared Function GetGridViewGroupedChildRows(ByRef gv As GridView, ByVal GroupRowHandle As Integer) As ArrayList
        ' Returns Nothing both for a non-group handle and for a group with no data rows, so
        ' callers must check for Nothing. The items are whatever GetRow returns, not the .Row
        ' values.
        If gv.IsGroupRow(GroupRowHandle) Then
            Dim tmp As New ArrayList
            getChildRows(gv, GroupRowHandle, tmp)
            If tmp.Count <> 0 Then Return tmp
        End If
        Return Nothing
    End Function

    Private Sub Handle_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Not Default_GridFont Is Nothing Then Me.Font = Default_GridFont
    End Sub

    Public WriteOnly Property LoadSettingsFunction As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).LoadSettingsDelegate Implements IDDSettingHandler(Of ctl_MKDXGrid).LoadSettingsFunction
        Set(value As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).LoadSettingsDelegate)
            ' Write-only pass-through; the handler owns the delegate and calls it during
            ' LoadSettings.
            _SettingHandler.LoadSettingsFunction = value
        End Set
    End Property

    Public WriteOnly Property SaveSettingsFunction As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).SaveSettingsDelegate Implements IDDSettingHandler(Of ctl_MKDXGrid).SaveSettingsFunction
        Set(value As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).SaveSettingsDelegate)
            _SettingHandler.SaveSettingsFunction = value
        End Set
    End Property

    Private ReadOnly Property SettingHandler As IDDSettingHandler(Of ctl_MKDXGrid).cls_DDSettingHandler Implements IDDSettingHandler(Of ctl_MKDXGrid).SettingHandler
        Get
            Return _SettingHandler
        End Get
    End Property

    Private Sub _SettingHandler_DDAfterLoadSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).SettingEventArg_WithResult) Handles _SettingHandler.DDAfterLoadSettings
        ' The same argument object is passed on, so a result or cancel flag set by subscribers
        ' reaches the handler.
        RaiseEvent DDAfterLoadSettings(Me, e)

    End Sub

    Private Sub _SettingHandler_DDAfterSaveSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).SettingEventArg_WithResult) Handles _SettingHandler.DDAfterSaveSettings
        RaiseEvent DDAfterSaveSettings(Me, e)
    End Sub

    Private Sub _SettingHandler_DDBeforeLoadSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).SettingEventArg_WithCancelOption) Handles _SettingHandler.DDBeforeLoadSettings
        RaiseEvent DDBeforeLoadSettings(Me, e)
    End Sub

    Private Sub _SettingHandler_DDBeforeSaveSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).SettingEventArg_WithCancelOption) Handles _SettingHandler.DDBeforeSaveSettings
        RaiseEvent DDBeforeSaveSettings(Me, e)
    End Sub

    Public Overloads Function LoadSettings() As Boolean Implements IDDSettingHandler(Of ctl_MKDXGrid).LoadSettings
        ' A repeat call reports success without consulting the handler again.
        If _SettingsLoaded Then Return True
        _SettingsLoaded = True
        Return _SettingHandler.LoadSettings(Me)
    End Function

    Public Overloads Function SaveSettings() As Boolean Implements IDDSettingHandler(Of ctl_MKDXGrid).SaveSettings
        Return _SettingHandler.SaveSettings(Me)
    End Function

    ''' <summary>
    ''' Cached identifier; an empty string means it has not been computed yet.
    ''' </summary>
    Dim _sIdent As String = ""

    ''' <summary>
    ''' Refreshes the identifier, then loads settings unless LoadSettings has already run.
    ''' </summary>
    Private Sub _SettingHandler_DDMainFormLoad(Sender As Object, e As EventArgs) Handles _SettingHandler.DDMainFormLoad
        ' Ident suchen
        _sIdent = _SettingHandler.GetIdent(Me)

        If Not _SettingsLoaded Then
            _SettingsLoaded = True
            _SettingHandler.LoadSettings(Me)
        End If

    End Sub

    ReadOnly Property Ident As String Implements IDDSettingHandler(Of ctl_MKDXGrid).Ident
        Get
            ' An empty result from GetIdent is not cached, so GetIdent runs again on the next
            ' access.
            If _sIdent = "" Then
                _sIdent = _SettingHandler.GetIdent(Me)
            End If
            Return _sIdent
        End Get
    End Property

    WriteOnly Property GetIdentFunction As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).GetIdentDelegate Implements IDDSettingHandler(Of ctl_MKDXGrid).GetIdentFunction
        Set(value As cls_DDSettingHandlerDelegates(Of ctl_MKDXGrid).GetIdentDelegate)
            _SettingHandler.GetIdentFunction = value
            ' Recomputed immediately, so Ident reflects the newly assigned function at once.
            _sIdent = SettingHandler.GetIdent(Me)
        End Set
    End Property

    <System.ComponentModel.DefaultValue(True)> _
    <System.ComponentModel.Description("Allow vertical scrolling when user drags with left mouse button")> _
    Property DragScrollOnGridView() As Boolean
        Get
            Return _Drag_Scroll_on_GridView
        End Get
        Set(ByVal Value As Boolean)
            _Drag_Scroll_on_GridView = Value
        End Set
    End Property

    Dim _Drag_Scroll_on_GridView As Boolean = True
    ''' <summary>
    ''' -1 means no previous position is recorded for the current drag.
    ''' </summary>
    Dim _Mouse_X_Old As Integer = -1
    Dim _Mouse_Y_Old As Integer = -1
    ''' <summary>
    ''' Accumulated vertical pixels not yet converted into whole-row scroll steps.
    ''' </summary>
    Dim _Mouse_Y_Delta As Integer = 0
    ''' <summary>
    ''' Scrolls only while the left button is held, the control has exactly one view of the exact
    ''' GridView type (subclasses fail the type check), no drag is in progress, and the pointer is
    ''' over a row cell. Any other case clears the tracking state. Moves over non-cell areas leave
    ''' it untouched.
    ''' </summary>
    Private Sub ctl_MKDXGrid_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        ' Drags Scrollen aktiv?
        If _Drag_Scroll_on_GridView _
        AndAlso e.Button = Windows.Forms.MouseButtons.Left _
        AndAlso Me.Views.Count = 1 _
        AndAlso Me.Views(0).GetType Is GetType(DevExpress.XtraGrid.Views.Grid.GridView) Then

            ' Grid ermitten
            Dim grid As DevExpress.XtraGrid.Views.Grid.GridView = Me.Views(0)
            If grid.IsDraggingState = False _
            AndAlso grid.CalcHitInfo(e.Location).InRowCell = True Then

                ' Ideal wäre hier eine Animation
                ' https://www.devexpress.com/Support/Center/Question/Details/Q548314

                ' LeftCoord
                If _Mouse_X_Old <> -1 Then grid.LeftCoord += (_Mouse_X_Old - e.X)
                _Mouse_X_Old = e.X

                ' TopRowIndex
                If _Mouse_Y_Old <> -1 Then _Mouse_Y_Delta += (_Mouse_Y_Old - e.Y)
                _Mouse_Y_Old = e.Y
                ' Threshold in pixels per row step. Example: Y going from 100 to 75 gives a delta
                ' of 25, so TopRowIndex rises by 1 and 5 remains. At most one row is scrolled per
                ' event in each direction.
                Dim MinMovemet As Integer = 20
                If _Mouse_Y_Delta > 0 AndAlso _Mouse_Y_Delta >= MinMovemet Then
                    grid.TopRowIndex += 1
                    _Mouse_Y_Delta -= MinMovemet
                End If
                ' Mirror case: moving the pointer down 20 pixels or more scrolls up one row.
                If _Mouse_Y_Delta < 0 AndAlso _Mouse_Y_Delta <= (MinMovemet * -1) Then
                    grid.TopRowIndex -= 1
                    _Mouse_Y_Delta += MinMovemet
                End If
            End If

        Else
            ' clear
            _Mouse_X_Old = -1
            _Mouse_Y_Old = -1
            _Mouse_Y_Delta = 0
        End If
    End Sub

    Private Sub Handle_ViewRemoved(sender As Object, e As ViewOperationEventArgs) Handles Me.ViewRemoved
        ' Saves on every view removal, whether or not settings were ever loaded.
        _SettingHandler.SaveSettings(Me)
    End Sub

    ''' <summary>
    ''' Assigned only in ctl_MKDXGrid_MouseDown. While it is Nothing, _GridView_MouseDown never
    ''' runs.
    ''' </summary>
    Dim WithEvents _GridView As GridView = Nothing

    Public ReadOnly Property Allow_Popup As Boolean
        Get
            Return _Allow_Popup
        End Get
    End Property
    ''' <summary>
    ''' Updated on each mouse press in the view and reported through E_Allow_Popup.
    ''' </summary>
    Dim _Allow_Popup As Boolean = False
    Public Event E_Allow_Popup(ByVal Sender As Object, ByVal Allow_Popup As Boolean)

    Private Sub _GridView_MouseDown(sender As Object, e As MouseEventArgs) Handles _GridView.MouseDown
        Dim hitInfo As GridHitInfo = _GridView.CalcHitInfo(e.Location)
        ' A popup is allowed only when the press is outside column headers, the column panel, the
        ' filter panel and the group panel.
        If hitInfo.InColumn = False _
        AndAlso hitInfo.InColumnPanel = False _
        AndAlso hitInfo.InFilterPanel = False _
        AndAlso hitInfo.InGroupColumn = False _
        AndAlso hitInfo.InGroupPanel = False Then
            _Allow_Popup = True
            RaiseEvent E_Allow_Popup(Me, True)
        Else
            _Allow_Popup = False
            RaiseEvent E_Allow_Popup(Me, False)
        End If
    End Sub

    Private Sub ctl_MKDXGrid_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        If Me.Views.Count = 1 _
        AndAlso Me.Views(0).GetType Is GetType(DevExpress.XtraGrid.Views.Grid.GridView) Then
            ' Grid ermitteln
            _GridView = Me.Views(0)
        Else
            _GridView = Nothing
        End If

        ' Starts the vertical drag measurement at the press point. The X origin is not reset here,
        ' so it keeps any earlier value until MouseMove clears it.
        _Mouse_Y_Old = e.Y
    End Sub

    ''' <summary>
    ''' Meant to be called from a mouse-move handler. It shows a hand over data cells whose
    ''' FieldName is listed (matched case-sensitively by Contains). It switches back to Default only
    ''' when the cursor is currently Hand, so other cursors set elsewhere stay as they are.
    ''' </summary>
    Public Sub ShowHandInColumns(ByRef gridView As DevExpress.XtraGrid.Views.Grid.GridView _
                                 , ColumnFields() As String _
                                 , ByVal e As MouseEventArgs)
        Dim hitInfo As GridHitInfo = gridView.CalcHitInfo(e.Location)
        If hitInfo.InRowCell = True _
        AndAlso hitInfo.InGroupRow = False _
        AndAlso hitInfo.InColumnPanel = False _
        AndAlso hitInfo.InFilterPanel = False _
        AndAlso hitInfo.InGroupColumn = False _
        AndAlso hitInfo.InGroupPanel = False _
        AndAlso hitInfo.InGroupRow = False Then
            If ColumnFields.Contains(hitInfo.Column.FieldName) Then
                ' Mauszeiger als Hand
                gridView.GridControl.Cursor = Cursors.Hand
            ElseIf gridView.GridControl.Cursor = Cursors.Hand Then
                gridView.GridControl.Cursor = Cursors.Default
            End If
        ElseIf gridView.GridControl.Cursor = Cursors.Hand Then
            gridView.GridControl.Cursor = Cursors.Default
        End If

    End Sub

End Class
