Imports MySql.Data.MySqlClient

''' <summary>
''' Helpers of the forms and controls: combo boxes filled by SQL, texts in the user's language.
''' </summary>
Public Module ModuleForms

    ''' <summary>
    ''' Fills the combo box with the rows of sql; it shows displayMember and its SelectedValue is valueMember.
    ''' </summary>
    Public Sub FillComboBox(ByVal comboBox As ComboBox, ByVal sql As String, ByVal displayMember As String, ByVal valueMember As String)
        Dim table As DataTable = OpenRecordsetInMemory(New MySqlCommand(sql))
        ' The rows go in before the members: binding them selects the first row, whose SelectedValue is
        ' then the row itself and not a value, so the controls report no choice while being filled.
        comboBox.DataSource = table
        comboBox.DisplayMember = displayMember
        comboBox.ValueMember = valueMember
    End Sub

    ''' <summary>
    ''' Puts the texts of the form and of its labels, buttons and group boxes into the user's language
    ''' by ofdictionary, whose DEU column holds the German text: Language 2 takes ENG, 3 BUL. German (1)
    ''' and texts the dictionary lacks stay as they are.
    ''' </summary>
    Public Sub Translate(ByVal form As Form)
        If ModuleGlobals.Language < 2 Then Exit Sub

        Dim spalte As String = If(ModuleGlobals.Language = 2, "ENG", "BUL")
        Dim texte As New Dictionary(Of String, String)
        For Each row As dsEinstellungen.ofdictionaryRow In New dsEinstellungenTableAdapters.ofdictionaryTableAdapter().GetData()
            If Not row.IsDEUNull AndAlso Not row.IsNull(spalte) Then texte(row.DEU) = CStr(row(spalte))
        Next

        If texte.ContainsKey(form.Text) Then form.Text = texte(form.Text)
        TranslateControls(form.Controls, texte)
    End Sub

    Private Sub TranslateControls(ByVal controls As Control.ControlCollection, ByVal texte As Dictionary(Of String, String))
        For Each c As Control In controls
            ' Text boxes and combo boxes hold data, not texts of the form.
            If TypeOf c Is Label OrElse TypeOf c Is ButtonBase OrElse TypeOf c Is GroupBox Then
                If texte.ContainsKey(c.Text) Then c.Text = texte(c.Text)
            End If
            TranslateControls(c.Controls, texte)
        Next
    End Sub

End Module
