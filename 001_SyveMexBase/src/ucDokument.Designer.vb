<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDokument
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LinkDokumentName = New System.Windows.Forms.LinkLabel()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LinkDokumentName
        '
        Me.LinkDokumentName.AutoSize = True
        Me.LinkDokumentName.Location = New System.Drawing.Point(45, 14)
        Me.LinkDokumentName.Name = "LinkDokumentName"
        Me.LinkDokumentName.Size = New System.Drawing.Size(59, 13)
        Me.LinkDokumentName.TabIndex = 0
        Me.LinkDokumentName.TabStop = True
        Me.LinkDokumentName.Text = "LinkLabel1"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Location = New System.Drawing.Point(2, 1)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(40, 40)
        Me.ButtonDelete.TabIndex = 1
        Me.ButtonDelete.Text = "-"
        Me.ButtonDelete.UseVisualStyleBackColor = True
        '
        'ucDokument
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.LinkDokumentName)
        Me.Name = "ucDokument"
        Me.Size = New System.Drawing.Size(440, 40)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LinkDokumentName As LinkLabel
    Friend WithEvents ButtonDelete As Button
End Class
