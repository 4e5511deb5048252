' Offers the storage locations from grartikel-lagerort in a combo box and keeps the chosen
' location's number in LagerNr. Picking an entry or clearing the text updates LagerNr and raises
' LagerNrChanged. Setting LagerNr from outside moves the selection, which can raise the event in
' turn.
Imports IntraSell_DLL
Imports SyveMex_Base
Public Class LagerortControl
    ''' <summary>
    ''' MandantNr is loaded but not bound; LagerOrt is shown and LagerNr is the value.
    ''' </summary>
    Public Const SQL As String = "SELECT LagerNr, LagerOrt, MandantNr FROM `grartikel-lagerort` ORDER BY LagerOrt"

    Public Event LagerNrChanged(ByVal LagerNr As Integer)

    Private _LagerNr As Integer
    Public Property LagerNr As Integer
        Get
            Return _LagerNr
        End Get
        Set(value As Integer)
            _LagerNr = value
            ' If the value matches a different entry, SelectedIndexChanged fires, reassigns
            ' LagerNr and raises LagerNrChanged, so listeners also hear about assignments made in
            ' code.
            ObjektComboBox.SelectedValue = LagerNr
        End Set
    End Property


    Private Sub LagerortControl_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Combobox-Inhalte einstellen:
        FillComboBox(ObjektComboBox, SQL, "LagerOrt", "LagerNr")
        ' Leaves no location shown after filling, while the stored LagerNr is not changed.
        ObjektComboBox.Text = ""
    End Sub

    Private Sub ObjektSelectorButton_Click(sender As System.Object, e As System.EventArgs) Handles ObjektSelectorButton.Click
        Try

        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub


    Private Sub ObjektComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ObjektComboBox.SelectedIndexChanged
        Try
            ' Only an Integer value is taken; Nothing or any other type leaves LagerNr and
            ' listeners untouched.
            If VarType(ObjektComboBox.SelectedValue) = VariantType.Integer Then
                LagerNr = CInt(ObjektComboBox.SelectedValue)
                RaiseEvent LagerNrChanged(LagerNr)
            End If
        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub

    Private Sub ObjektComboBox_TextUpdate(sender As System.Object, e As System.EventArgs) Handles ObjektComboBox.TextUpdate
        Try
            ' Only emptied text resets the number to 0; partial typing keeps the last selection.
            If ObjektComboBox.Text = "" Then
                LagerNr = 0
                RaiseEvent LagerNrChanged(0)
            End If
        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub
End Class
