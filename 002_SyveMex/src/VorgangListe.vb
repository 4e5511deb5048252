Imports MySql.Data.MySqlClient

''' <summary>
''' Base form of the document lists: the filter panel on the left (DatumVon, filter text, FilterButton),
''' the list of documents (buchVorgangListe) from DatumVon on at the right.
''' </summary>
Public Class VorgangListe

    ''' <summary>
    ''' The filter text as a DataView row filter, e.g. Typ = 'AR'; empty shows every row.
    ''' </summary>
    Protected ReadOnly Property filter As String
        Get
            Return FilterTextBox.Text
        End Get
    End Property

    Public Sub New()
        InitializeComponent()
        DatumVon.Value = New Date(Today.Year, 1, 1)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        FuerMonoEinrichten(Controls)
        MyBase.OnLoad(e)
    End Sub

    Private Sub VorgangListe_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Dim cmd As New MySqlCommand("select Typ, Nummer, Datum, KundNr, SummeBrutto, Status, Abgeschlossen from buchvorgang where Datum >= @DatumVon order by Datum, Typ, Nummer")
            cmd.Parameters.AddWithValue("DatumVon", DatumVon.Value.Date)
            VorgangListeDataGridView.DataSource = OpenRecordsetInMemory(cmd)
        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub

End Class
