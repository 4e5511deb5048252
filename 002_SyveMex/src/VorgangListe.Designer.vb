<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VorgangListe
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SplitContainer = New System.Windows.Forms.SplitContainer()
        Me.DatumVonLabel = New System.Windows.Forms.Label()
        Me.DatumVon = New System.Windows.Forms.DateTimePicker()
        Me.FilterLabel = New System.Windows.Forms.Label()
        Me.FilterTextBox = New System.Windows.Forms.TextBox()
        Me.FilterButton = New System.Windows.Forms.Button()
        Me.VorgangListeDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer.Panel1.SuspendLayout()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        CType(Me.VorgangListeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer
        '
        Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer.Name = "SplitContainer"
        Me.SplitContainer.Panel1.Controls.Add(Me.DatumVonLabel)
        Me.SplitContainer.Panel1.Controls.Add(Me.DatumVon)
        Me.SplitContainer.Panel1.Controls.Add(Me.FilterLabel)
        Me.SplitContainer.Panel1.Controls.Add(Me.FilterTextBox)
        Me.SplitContainer.Panel1.Controls.Add(Me.FilterButton)
        Me.SplitContainer.Panel2.Controls.Add(Me.VorgangListeDataGridView)
        Me.SplitContainer.Size = New System.Drawing.Size(800, 600)
        Me.SplitContainer.SplitterDistance = 200
        Me.SplitContainer.TabIndex = 0
        '
        'DatumVonLabel
        '
        Me.DatumVonLabel.Location = New System.Drawing.Point(12, 12)
        Me.DatumVonLabel.Name = "DatumVonLabel"
        Me.DatumVonLabel.Size = New System.Drawing.Size(170, 20)
        Me.DatumVonLabel.Text = "Datum von"
        '
        'DatumVon
        '
        Me.DatumVon.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DatumVon.Location = New System.Drawing.Point(14, 35)
        Me.DatumVon.Name = "DatumVon"
        Me.DatumVon.Size = New System.Drawing.Size(170, 20)
        Me.DatumVon.TabIndex = 1
        '
        'FilterLabel
        '
        Me.FilterLabel.Location = New System.Drawing.Point(12, 70)
        Me.FilterLabel.Name = "FilterLabel"
        Me.FilterLabel.Size = New System.Drawing.Size(170, 20)
        Me.FilterLabel.Text = "Filter (z.B. Typ = 'AR')"
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Location = New System.Drawing.Point(14, 93)
        Me.FilterTextBox.Multiline = True
        Me.FilterTextBox.Name = "FilterTextBox"
        Me.FilterTextBox.Size = New System.Drawing.Size(170, 80)
        Me.FilterTextBox.TabIndex = 2
        '
        'FilterButton
        '
        Me.FilterButton.Location = New System.Drawing.Point(14, 185)
        Me.FilterButton.Name = "FilterButton"
        Me.FilterButton.Size = New System.Drawing.Size(170, 30)
        Me.FilterButton.TabIndex = 3
        Me.FilterButton.Text = "Filtern"
        '
        'VorgangListeDataGridView
        '
        Me.VorgangListeDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VorgangListeDataGridView.Name = "VorgangListeDataGridView"
        Me.VorgangListeDataGridView.ReadOnly = True
        Me.VorgangListeDataGridView.TabIndex = 0
        '
        'VorgangListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.SplitContainer)
        Me.Name = "VorgangListe"
        Me.Text = "Vorgänge"
        Me.SplitContainer.Panel1.ResumeLayout(False)
        Me.SplitContainer.Panel1.PerformLayout()
        Me.SplitContainer.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.ResumeLayout(False)
        CType(Me.VorgangListeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents DatumVonLabel As System.Windows.Forms.Label
    Friend WithEvents DatumVon As System.Windows.Forms.DateTimePicker
    Friend WithEvents FilterLabel As System.Windows.Forms.Label
    Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FilterButton As System.Windows.Forms.Button
    Friend WithEvents VorgangListeDataGridView As System.Windows.Forms.DataGridView
End Class
