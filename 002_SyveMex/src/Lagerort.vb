' Loads the _grartikel_lagerort table into DsLager, hands its binding source to
' ParentBindingNavigator, and writes edits back on save; errors in both go to HandleAppError.
Imports SyveMex_Base

Public Class Lagerort

    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            ' Validate and EndEdit commit the cell and row still being edited, so Update sees
            ' them.
            Me.GrartikellagerortBindingSource.EndEdit()
            Me.Grartikel_lagerortTableAdapter.Update(Me.DsLager)
        Catch ex As Exception
            Call HandleAppError(ex, Nothing)

        End Try

    End Sub

    Private Sub Lagerort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.Grartikel_lagerortTableAdapter.Fill(Me.DsLager._grartikel_lagerort)
            ParentBindingNavigator.BindingSource = Me.GrartikellagerortBindingSource
            ' Exposes DsLager through ds.
            ds = DsLager

        Catch ex As Exception
            Call HandleAppError(ex, Nothing)

        End Try

    End Sub

End Class
