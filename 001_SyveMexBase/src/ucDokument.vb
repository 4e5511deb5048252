' A user control for one stored document: it keeps the record's Id and shows the document name as
' a link label. Clicking the link hands the name to Process.Start so the shell opens it. The
' delete button passes the Id to DokumentLoeschen. Errors from either action go to HandleAppError.
Imports IntraSell_DLL.ModuleMessages
Public Class ucDokument

    Public Property Id As Integer

    Public Property DokumenteName As String
        Get
            Return Me.LinkDokumentName.Text
        End Get
        Set(value As String)
            Me.LinkDokumentName.Text = value
        End Set
    End Property

    Private Sub ButtonDelete_Click(sender As Object, e As EventArgs) Handles ButtonDelete.Click
        Try

            DokumentLoeschen(Me.Id)

            ' No reload follows; the control stays, its text shows the deletion and the link is disabled.
            Me.LinkDokumentName.Text = "Gelöscht"
            Me.LinkDokumentName.Enabled = False

        Catch ex As Exception
            HandleAppError(ex)
        End Try

    End Sub

    Private Sub LinkDokumentName_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkDokumentName.LinkClicked
        Try
            System.Diagnostics.Process.Start(Me.DokumenteName)
        Catch ex As Exception
            HandleAppError(ex)
        End Try

    End Sub
End Class
