' Runs the Script text of each tbl_DBUpdates row, in row order, inside one SQLite transaction,
' advancing a progress bar and label as it goes. The work starts when the form is first shown and
' ends by closing the form. The caller's DoEvents delegate is invoked between steps so the UI can
' repaint.
Imports FenlaRia
Imports System.Data.SQLite
Public Class frm_SQLite_DBUpdater
    Private _DS As DS_SQLite_DBUpdater
    Private _conn As SQLiteConnection


    Public Sub New(ByRef conn As SQLiteConnection, ByRef DS As DS_SQLite_DBUpdater, ByRef DoEvents As frm_SQLite_DBUpdater.DoEventsDelegate)

        InitializeComponent()
        _conn = conn
        _DS = DS

        ' One progress step per row, so the bar is full after the last script.
        pb_Progress.Properties.Maximum = _DS.tbl_DBUpdates.Rows.Count
        _DoEvents = DoEvents

    End Sub

    Delegate Sub DoEventsDelegate()
    Private _DoEvents As DoEventsDelegate

    Private Sub frm_SQLite_DBUpdater_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        _DoEvents.Invoke()
        Dim trans As SQLiteTransaction = _conn.BeginTransaction

        Try
            For Each r As DataRow In _DS.tbl_DBUpdates.Rows


                ' Increments before running the script, so the label counts from 1; with 5 rows
                ' the first pass shows 1 of 5.
                pb_Progress.EditValue = cls_MKTypeConverter.NZ(Of Integer)(pb_Progress.EditValue) + 1


                lbl_Update.Text = lbl_Update.OriginalText.Replace("%0%", cls_MKTypeConverter.NZ(Of Integer)(pb_Progress.EditValue)).Replace("%1%", pb_Progress.Properties.Maximum)

                _DoEvents.Invoke()


                cls_MKSQLiteDataAccess.FireProcedure(trans.Connection, 0, cls_MKTypeConverter.NZ(Of String)(r.Item("Script")), trans)
                _DoEvents.Invoke()
            Next
            trans.Commit()
        Catch ex As Exception
            cls_MKDXHelper.MessageBox("Exception: " & vbNewLine & ex.Message, "Exception", MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation, Windows.Forms.MessageBoxDefaultButton.Button1)
            ' Undoes every script already run in this loop, so updates apply all together or not
            ' at all; the form closes either way.
            trans.Rollback()
        End Try

        Me.Close()
    End Sub
End Class
