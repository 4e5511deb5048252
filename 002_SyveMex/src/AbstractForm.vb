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
        ' Under Mono a grid that offers a new row makes it current when the child's Fill brings the
        ' first rows into its empty list: the grid adds an empty row and shows none of the filled ones.
        ' So the grids offer no new row while the child loads.
        Dim grids As List(Of DataGridView) = Controls.OfType(Of DataGridView)().Where(Function(g) g.AllowUserToAddRows).ToList()
        For Each grid As DataGridView In grids
            grid.AllowUserToAddRows = False
        Next
        MyBase.OnLoad(e)
        For Each grid As DataGridView In grids
            grid.AllowUserToAddRows = True
        Next
        quelle = ParentBindingNavigator.BindingSource
        'LeerFuerNull(Controls)
    End Sub

    ''' <summary>
    ''' Controls bound to the navigator's source show "" or 0 for an empty field. Mono cannot show an empty
    ''' field in a number property (it throws) and leaves the previous row's text in a text box, which
    ''' leaving the box would then write into the new row.
    ''' </summary>
    Private Sub LeerFuerNull(ByVal controls As Control.ControlCollection)
        For Each c As Control In controls
            For Each b As Binding In c.DataBindings
                If b.DataSource Is quelle Then
                    Dim typ As Type = c.GetType().GetProperty(b.PropertyName).PropertyType
                    b.NullValue = If(typ.IsValueType, Activator.CreateInstance(typ), CObj(""))
                End If
            Next
            LeerFuerNull(c.Controls)
        Next
    End Sub

    ''' <summary>
    ''' A row added by AddNew becomes the current one, as on .NET; Mono's BindingSource stays on the row
    ''' that was current, and the child would fill in that one.
    ''' </summary>
    Private Sub quelle_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles quelle.AddingNew
        zeileNeu = True
    End Sub

    Private Sub quelle_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles quelle.ListChanged
        If zeileNeu AndAlso e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            zeileNeu = False
            quelle.Position = e.NewIndex
            quelle.ResetCurrentItem()
        End If
    End Sub

End Class
