' Lists the documents stored for one record, keyed by TabelleName and FilterString, as a row of
' ucDokument controls. LadeDaten reads the matching ofDokumente rows in Id order and rebuilds the
' panel from them. The add button stores a chosen file under the same two keys and then reloads.
' Both properties feed the query and the save, so they should be set before either runs.
Imports MySql.Data.MySqlClient
Imports IntraSell_DLL.ModuleCommons
Imports IntraSell_DLL.ModuleMessages
Public Class ucDokumente

    Public Property TabelleName As String

    Public Property FilterString As String

    Public Sub LadeDaten()
        Try
            Dim strSQL As String = "select Id, DokumenteName from ofDokumente 
where TabelleName=@TabelleName and FilterString=@FilterString order by Id"

            Using cmd As New MySqlCommand(strSQL)

                cmd.Parameters.AddWithValue("TabelleName", Me.TabelleName)
                cmd.Parameters.AddWithValue("FilterString", Me.FilterString)

                Dim rs As DataTable = OpenRecordsetInMemory(cmd)

                ' The controls are copied into an array first because Clear only detaches them
                ' from the panel. Each one is then disposed so its window handle is freed. For an
                ' empty panel, Count - 1 is -1, which gives a zero-length array.
                Dim alteDokumente(FlowLayoutPanel1.Controls.Count - 1) As Control
                FlowLayoutPanel1.Controls.CopyTo(alteDokumente, 0)
                FlowLayoutPanel1.Controls.Clear()
                For Each altesDokument As Control In alteDokumente
                    altesDokument.Dispose()
                Next

                'Neue Dokumente hinzufügen
                For Each row As DataRow In rs.Rows

                    Dim Dokument As New ucDokument
                    Dokument.Id = row("ID")
                    Dokument.DokumenteName = row("DokumenteName")
                    FlowLayoutPanel1.Controls.Add(Dokument)

                Next

            End Using

        Catch ex As Exception
            HandleAppError(ex, , True)
        End Try


    End Sub

    Private Sub ButtonAdd_Click(sender As Object, e As EventArgs) Handles ButtonAdd.Click

        Try

            Using FENSTER As New OpenFileDialog
                FENSTER.ShowDialog()

                ' Cancelling the dialog leaves FileName empty, so nothing is saved or reloaded.
                If FENSTER.FileName <> "" Then
                    DokumentSpeichern(Me.TabelleName, Me.FilterString, FENSTER.FileName)
                    LadeDaten()
                End If
            End Using
        Catch ex As Exception
            HandleAppError(ex)
        End Try

    End Sub

End Class
