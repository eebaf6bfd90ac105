' Shows a dialog that lists the compiled help (.chm) files in the process's current working
' directory in a drop-down and records whether the user confirmed with OK. The caller must call
' Init after construction and before showing the form. If Init returns False, no file was found, a
' message has already been shown, and the dialog should not be opened. bOKpressed stays False
' unless OK closes the form.
Imports FenlaRia
Public Class frm_DDNewHelp
    Public bOKpressed As Boolean
    Public Sub New()
        Me.InitializeComponent()
        Me.bOKpressed = False
    End Sub

    Public Function Init() As Boolean

        ' GetCurrentDirectory is the working directory, which need not be the executable's folder.
        Dim files As String() = System.IO.Directory.GetFiles(System.IO.Directory.GetCurrentDirectory, "*.chm")

        If files Is Nothing OrElse files.Length = 0 Then
            System.Windows.Forms.MessageBox.Show("Bitte legen Sie eine Hilfedatei (*.chm) im Programmverzeichnis ab!", "Fehler")
            Return False
        End If

        If Not files Is Nothing Then
            Dim dt As New System.Data.DataTable("Files")
            dt.Columns.Add("Files", GetType(System.String))

            For i As Integer = 0 To (files.Length - 1)
                If Not files(i) Is Nothing Then
                    ' GetFiles returns full paths, so this length test passes for every file
                    ' found.
                    If files(i).Length > 3 Then
                        Dim r As System.Data.DataRow = dt.NewRow
                        r("Files") = System.IO.Path.GetFileName(files(i))
                        dt.Rows.Add(r)
                    End If
                End If
            Next

            Me.ddcmbCHM.Properties.DataSource = dt
            Me.ddcmbCHM.Properties.DisplayMember = "Files"
            Me.ddcmbCHM.Properties.ValueMember = "Files"

            Me.ddcmbCHM.Properties.DataSource = dt
            Me.ddcmbCHM.Properties.DisplayMember = "Files"
            Me.ddcmbCHM.Properties.ValueMember = "Files"
            ' Preselects the first file found; GetFiles does not guarantee any sort order.
            Me.ddcmbCHM.EditValue = System.IO.Path.GetFileName(files(0))
        End If

        Return True
    End Function

    Private Sub ddbOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddbOK.Click
        ' Set before Close so the caller can read it afterwards; Abbrechen or closing the window
        ' leaves it False.
        Me.bOKpressed = True
        Me.Close()
    End Sub

    Private Sub ddbAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddbAbbrechen.Click
        Me.Close()
    End Sub
End Class
