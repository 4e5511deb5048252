''' <summary>
''' Base form of the data forms (Lagerort, Lagerbuchung): a navigator bar along the top, which the
''' child points at its BindingSource, with a save button whose Click the child handles.
''' </summary>
Public Class AbstractForm
    Inherits Form

    ''' <summary>The navigator bar; the child sets its BindingSource in Load.</summary>
    Friend ParentBindingNavigator As BindingNavigator

    ''' <summary>The navigator's save button; the child saves in its Click handler.</summary>
    Friend WithEvents BindingNavigatorSaveItem As ToolStripButton

    ''' <summary>The DataSet the child edits.</summary>
    Protected ds As DataSet

    ''' <summary>The navigator's BindingSource once the child has loaded, and whether it is adding a row.</summary>
    Private WithEvents quelle As BindingSource
    Private zeileNeu As Boolean

    ''' <summary>The table behind that source.</summary>
    Private WithEvents tabelle As DataTable

    ''' <summary>The bindings of the child's controls; those to that source show what code writes into its row.</summary>
    Private bindungen As List(Of Binding)

    Public Sub New()
        ' True adds the standard move, position, add and delete items.
        ParentBindingNavigator = New BindingNavigator(True)
        ParentBindingNavigator.Name = "ParentBindingNavigator"
        ParentBindingNavigator.Dock = DockStyle.Top

        BindingNavigatorSaveItem = New ToolStripButton("Speichern")
        BindingNavigatorSaveItem.Name = "BindingNavigatorSaveItem"
        BindingNavigatorSaveItem.DisplayStyle = ToolStripItemDisplayStyle.Text
        ParentBindingNavigator.Items.Add(BindingNavigatorSaveItem)

        Controls.Add(ParentBindingNavigator)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        ' The grids offer no new row: the navigator's add button and the child's own buttons add rows.
        bindungen = FuerMonoEinrichten(Controls)
        MyBase.OnLoad(e)
        quelle = ParentBindingNavigator.BindingSource
        tabelle = CType(quelle.List, DataView).Table
    End Sub

    ''' <summary>
    ''' As on .NET, a row added by AddNew becomes the current one, and the controls show what code writes into
    ''' the current row. Mono's BindingSource stays on the row that was current (the child would fill in that
    ''' one), and Mono shows such writes only now and then, never for a new row: a box left unchanged would
    ''' write its old text back.
    ''' </summary>
    Private Sub quelle_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles quelle.AddingNew
        zeileNeu = True
    End Sub

    Private Sub quelle_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles quelle.ListChanged
        If zeileNeu AndAlso e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            zeileNeu = False
            quelle.Position = e.NewIndex
        End If
    End Sub

    Private Sub tabelle_ColumnChanged(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs) Handles tabelle.ColumnChanged
        Dim aktuell As DataRowView = TryCast(quelle.Current, DataRowView)
        If aktuell IsNot Nothing AndAlso e.Row Is aktuell.Row Then
            ' The control being edited keeps the text typed so far.
            For Each b As Binding In bindungen
                If b.DataSource Is quelle AndAlso Not b.Control.ContainsFocus Then b.ReadValue()
            Next
        End If
    End Sub

End Class
