Imports System.Windows.Forms

''' <summary>
''' Base window for the library: on load, gives each child control that supplies its own tip text a
''' hover hint, and offers a shared helper to move data bindings to another BindingSource.
''' </summary>
Public Class frm_MKBaseform

    ''' <summary>
    ''' Tips are set once, at load; controls added after this event get no tip unless
    ''' DistributeTooltips runs again.
    ''' </summary>
    Private Sub frm_MKBaseform_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        '======================================================================================
        ' This subroutine walks through all sub controls of the form to set tips (tooltips) 
        ' for all subcontrols
        ' 
        ' Input:  
        '   (none) 
        ' Return: 
        '   (none)
        '======================================================================================
        DistributeTooltips()
    End Sub

    Private Sub DistributeTooltips()
        '======================================================================================
        ' This subroutine walks through all sub controls of the form to set tips (tooltips) 
        ' for all subcontrols
        ' 
        ' Input:  
        '   (none) 
        ' Return: 
        '   (none)
        '======================================================================================
        For Each ctrl In Me.Controls
            DistributeTooltips(ctrl)
        Next
    End Sub

    Private Sub DistributeTooltips(ByRef ctrl As Control)
        '======================================================================================
        ' This subroutine sets the tip (tooltip) of the given control and walks through 
        ' all of its sub controls
        ' 
        ' Input:  
        '   ctrl -> The control 
        ' Return: 
        '   (none)
        '======================================================================================
        Dim ctl_type As Type = ctrl.GetType
        Dim buttonType As Type = GetType(ctl_MKButton)

        ' The interface is found by its simple name only, and the control is then cast to
        ' ITipTextProvider.
        If ctrl.GetType.GetInterface("ITipTextProvider") IsNot Nothing Then
            ' Empty or Nothing tip text skips SetToolTip, so any tip already set on the control
            ' stays.
            If Not cls_MKTypeConverter.IsNullNothingOrEmpty(CType(ctrl, ITipTextProvider).TipText) Then
                tip_Main.SetToolTip(ctrl, CType(ctrl, ITipTextProvider).TipText)
            End If
        End If

        ' Children are always visited, whether or not the parent itself has a tip.
        For Each ctrlSub As Control In ctrl.Controls
            DistributeTooltips(ctrlSub)
        Next
    End Sub
    ''' <summary>
    ''' Children are rebound before their parent; bindings and DataSource values pointing elsewhere
    ''' stay untouched.
    ''' </summary>
    Public Shared Sub UpdateBindingsources(ByRef Controls As Control.ControlCollection,
                                           ByRef BS_Old As BindingSource,
                                           ByRef BS_New As BindingSource)
        '======================================================================================
        ' This subroutine iterates thrpugh all controls and their databindings. 
        ' It removes all BindingSources that match the old bindingsource 
        ' and adds bindings with the new bindingssource. In addition it sets the DataSource to 
        ' the new Bindingsource 
        ' 
        ' Input:  
        '   Controls -> The addresses of the control.controlcollection
        '   BS_Old   -> Old Bindingsource
        '   BS_New   -> New Bindingsource
        ' Return: 
        '            -> (none)
        '======================================================================================

        For Each c As Control In Controls
            UpdateBindingsources(c.Controls, BS_Old, BS_New)

            ' Bindings are only collected here, because removing or adding while enumerating
            ' DataBindings would break the loop.
            Dim OldBindings As New ArrayList
            Dim NewBindings As New ArrayList
            For Each db As Binding In c.DataBindings
                If db.DataSource Is BS_Old Then
                    ' Only these settings are copied to the new binding; other Binding settings
                    ' are not carried over.
                    Dim nb As New Binding(db.PropertyName, BS_New, db.BindingMemberInfo.BindingMember, db.FormattingEnabled, db.DataSourceUpdateMode, db.NullValue, db.FormatString)

                    OldBindings.Add(db)
                    NewBindings.Add(nb)
                End If

            Next
            ' All old bindings go before any new one, because binding the same property twice
            ' throws.
            For Each b As Binding In OldBindings
                c.DataBindings.Remove(b)
            Next
            For Each b As Binding In NewBindings
                c.DataBindings.Add(b)
            Next

            Try
                ' Only an exact BindingSource type matches. A control whose DataSource is Nothing
                ' or unreadable throws, and the empty Catch skips it.
                If c.GetType.GetMethod("get_DataSource") IsNot Nothing AndAlso CType(CallByName(c, "get_DataSource", CallType.Get), Object).GetType = GetType(BindingSource) Then
                    Dim currentBS As BindingSource = CType(CallByName(c, "get_DataSource", CallType.Get), BindingSource)
                    ' This matches by the underlying DataSource and DataMember, not by BS_Old
                    ' itself. A different BindingSource over the same data and member is also
                    ' switched.
                    If currentBS.DataSource Is BS_Old.DataSource AndAlso cls_MKTypeConverter.NZ(currentBS.DataMember, "xxx") = cls_MKTypeConverter.NZ(BS_Old.DataMember, "xxx") Then
                        CallByName(c, "set_DataSource", CallType.Method, BS_New)
                    End If
                End If

            Catch ex As Exception
            End Try
            ' A separate block for controls that keep their DataSource on a Properties object, so
            ' a failure in one block does not skip the other.
            Try
                If c.GetType.GetMethod("get_Properties") IsNot Nothing Then
                    Dim v As Object = CType(CallByName(c, "get_Properties", CallType.Get), Object)
                    If v.GetType.GetMethod("get_DataSource") IsNot Nothing AndAlso CType(CallByName(v, "get_DataSource", CallType.Get), Object).GetType = GetType(BindingSource) Then
                        Dim currentBS As BindingSource = CType(CallByName(v, "get_DataSource", CallType.Get), BindingSource)
                        If currentBS.DataSource Is BS_Old.DataSource AndAlso cls_MKTypeConverter.NZ(currentBS.DataMember, "xxx") = cls_MKTypeConverter.NZ(BS_Old.DataMember, "xxx") Then
                            CallByName(v, "set_DataSource", CallType.Method, BS_New)
                        End If
                    End If
                End If

            Catch ex As Exception
            End Try
        Next

    End Sub

End Class
