Imports MySql.Data.MySqlClient

''' <summary>
''' Chooses an article of grArtikel: picked from the list, or typed or scanned and confirmed with Return
''' (an entry of the list, an EAN, or a serial number booked before). ArtNrChanged reports each choice of
''' the user; setting ArtNr from code or through the binding reports nothing.
''' </summary>
Public Class ArtikelControl
    Public Const SQL As String = "SELECT ArtNr, CONCAT(EAN, ' ', Bezeichnung) AS EANBezeichnung FROM grArtikel ORDER BY EAN"

    ''' <summary>The add button made the typed text a new article.</summary>
    Public Event ArtNrAdded(ByVal ArtNr As Integer)
    Public Event ArtNrChanged(ByVal ArtNr As Integer)
    ''' <summary>The typed text was a booked serial number; ArtNrChanged has reported its article before.</summary>
    Public Event SerialNrErkannt(ByVal SerialNr As Object)

    Private _ArtNr As Integer
    <System.ComponentModel.Bindable(True)>
    Public Property ArtNr As Integer
        Get
            Return _ArtNr
        End Get
        Set(value As Integer)
            _ArtNr = value
            ObjektComboBox.SelectedValue = value
            ' A value the list lacks, such as 0, shows no article. Mono's list jumps to its first entry on the
            ' first -1; the second -1 stays.
            If Not value.Equals(ObjektComboBox.SelectedValue) Then
                ObjektComboBox.SelectedIndex = -1
                ObjektComboBox.SelectedIndex = -1
            End If
        End Set
    End Property

    Private _ShowAddNew As Boolean
    Public Property ShowAddNew As Boolean
        Get
            Return _ShowAddNew
        End Get
        Set(value As Boolean)
            _ShowAddNew = value
            AddNewButton.Visible = value
        End Set
    End Property

    Private _ShowArtikelSelectorButton As Boolean
    Public Property ShowArtikelSelectorButton As Boolean
        Get
            Return _ShowArtikelSelectorButton
        End Get
        Set(value As Boolean)
            _ShowArtikelSelectorButton = value
            ObjektSelectorButton.Visible = value
        End Set
    End Property

    Private Sub ArtikelControl_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            FillComboBox(ObjektComboBox, SQL, "EANBezeichnung", "ArtNr")
            ' Shows the article already set; none for 0.
            ArtNr = _ArtNr
        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub

    Private Sub ObjektComboBox_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles ObjektComboBox.SelectionChangeCommitted
        Try
            If VarType(ObjektComboBox.SelectedValue) = VariantType.Integer Then
                Waehlen(CInt(ObjektComboBox.SelectedValue))
            End If
        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub

    Private Sub ObjektComboBox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ObjektComboBox.KeyDown
        Try
            If e.KeyCode = Keys.Return Then
                TextErkennen(ObjektComboBox.Text)
            End If
        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' An entry of the list (also one the auto-completion filled in), else an article's EAN, else a booked
    ''' serial number; an unknown text changes nothing.
    ''' </summary>
    Private Sub TextErkennen(ByVal text As String)
        Dim index As Integer = ObjektComboBox.FindStringExact(text)
        If index >= 0 Then
            ObjektComboBox.SelectedIndex = index
            Waehlen(CInt(ObjektComboBox.SelectedValue))
            Exit Sub
        End If

        Dim cmd As New MySqlCommand("select ArtNr from grArtikel where EAN = @EAN")
        cmd.Parameters.AddWithValue("EAN", text)
        Dim gefunden As Object = FirstRow(cmd)
        If Not IsNull(gefunden) Then
            Waehlen(CInt(gefunden))
            Exit Sub
        End If

        Dim artNrText As String = GetArtNrNachSeriennummer(text)
        If artNrText <> "" Then
            Waehlen(CInt(artNrText))
            RaiseEvent SerialNrErkannt(text)
        End If
    End Sub

    Private Sub Waehlen(ByVal neueArtNr As Integer)
        ArtNr = neueArtNr
        RaiseEvent ArtNrChanged(neueArtNr)
    End Sub

    ''' <summary>The typed text becomes the name of a new article with the next free ArtNr, which is chosen.</summary>
    Private Sub AddNewButton_Click(sender As System.Object, e As System.EventArgs) Handles AddNewButton.Click
        Try
            Dim neueArtNr As Integer = NextId("grArtikel", "ArtNr", "", True)
            Dim cmd As New MySqlCommand("insert into grArtikel (ArtNr, Bezeichnung, AngelegtAm) values (@ArtNr, @Bezeichnung, @AngelegtAm)")
            cmd.Parameters.AddWithValue("ArtNr", neueArtNr)
            cmd.Parameters.AddWithValue("Bezeichnung", ObjektComboBox.Text)
            cmd.Parameters.AddWithValue("AngelegtAm", Now)
            Ausfuehren(cmd)

            FillComboBox(ObjektComboBox, SQL, "EANBezeichnung", "ArtNr")
            RaiseEvent ArtNrAdded(neueArtNr)
            Waehlen(neueArtNr)
        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub
End Class
