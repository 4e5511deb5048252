' Shows sales article rows from DatumVon onward in place of the inherited list: on load the base
' grid is hidden, the sales grid fills the form and LoadData runs, and the filter button later
' narrows the bound rows.
Option Strict Off
Option Explicit On
Imports SyveMex_Base

Public Class VorgangStat
    Inherits VorgangListe

#Region "Form Functions"

    Private Sub VorgangStat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            VorgangListeDataGridView.Visible = False
            BuchVorgangArtikelVerkaufDataGridView.Dock = DockStyle.Fill


            LoadData()
        Catch ex As Exception

            HandleAppError(ex, Nothing)
        End Try

    End Sub

    Public Sub LoadData()
        Try
            ' Reads DatumVon only at call time, so a changed date shows no new rows until LoadData
            ' runs again.
            Me.BuchVorgangArtikelVerkaufTableAdapter.Fill(Me.DsVorgaenge.buchVorgangArtikelVerkauf, DatumVon.Value)

        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Apply the filter to the binding source
    ''' </summary>
    Protected Sub ApplyFilter(ByVal filter As String)

        ' A Nothing filter clears any filter, so every loaded row shows.
        If filter IsNot Nothing Then
            BuchVorgangArtikelVerkaufBindingSource.Filter = filter
        Else
            BuchVorgangArtikelVerkaufBindingSource.Filter = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Applies the current filter when the filter button is clicked
    ''' </summary>
    Private Sub FilterButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FilterButton.Click

        ' An invalid filter expression is reported through HandleAppError instead of escaping the
        ' click handler.
        Try
            ApplyFilter(filter)

        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub

#End Region


End Class
