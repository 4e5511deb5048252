<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LieferantControl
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
        Me.ObjektComboBox = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'ObjektComboBox
        '
        Me.ObjektComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ObjektComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ObjektComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ObjektComboBox.DropDownHeight = 100
        Me.ObjektComboBox.DropDownWidth = 400
        Me.ObjektComboBox.FormattingEnabled = True
        Me.ObjektComboBox.IntegralHeight = False
        Me.ObjektComboBox.Location = New System.Drawing.Point(0, 0)
        Me.ObjektComboBox.Name = "ObjektComboBox"
        Me.ObjektComboBox.Size = New System.Drawing.Size(155, 21)
        Me.ObjektComboBox.TabIndex = 38
        '
        'LieferantControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ObjektComboBox)
        Me.Name = "LieferantControl"
        Me.Size = New System.Drawing.Size(155, 25)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ObjektComboBox As System.Windows.Forms.ComboBox

End Class
