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
    ''' Readies the grids and bound controls of a form, containers included, for Mono before its Load fills them.
    ''' Mono's grid makes its empty new row current when a Fill brings the first rows into an empty list, adding an
    ''' empty row and showing none of the filled ones, and fails when a row is added to an empty list: so the grids
    ''' offer no new row. Mono throws where a number property is bound to an empty field, which also keeps the grid
    ''' from hearing of the filled rows, and leaves the previous row's text in a text box: so the bound controls show
    ''' 0 or "" for an empty field. Returns the bindings.
    ''' </summary>
    Public Function FuerMonoEinrichten(ByVal controls As Control.ControlCollection) As List(Of Binding)
        Dim bindungen As New List(Of Binding)
        For Each c As Control In controls
            If TypeOf c Is DataGridView Then CType(c, DataGridView).AllowUserToAddRows = False
            For Each b As Binding In c.DataBindings
                Dim typ As Type = c.GetType().GetProperty(b.PropertyName).PropertyType
                b.NullValue = If(typ.IsValueType, Activator.CreateInstance(typ), CObj(""))
                bindungen.Add(b)
            Next
            bindungen.AddRange(FuerMonoEinrichten(c.Controls))
        Next
        Return bindungen
    End Function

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
