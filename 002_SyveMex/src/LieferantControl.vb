''' <summary>
''' Chooses a supplier of lieferantenadressen by company and name; IDNRChanged reports the choice.
''' </summary>
Public Class LieferantControl
    Public Const SQL As String = "SELECT IDNR, CONCAT_WS(' ', Firma, Name) AS Lieferant FROM lieferantenadressen ORDER BY Lieferant"

    Public Event IDNRChanged(ByVal IDNR As Integer)

    Private _IDNR As Integer
    ' True while IDNR selects its entry, whose SelectedIndexChanged is then no choice of the user.
    Private setzen As Boolean
    ''' <summary>Set from code or through the binding; IDNRChanged reports only the user's choice.</summary>
    <System.ComponentModel.Bindable(True)>
    Public Property IDNR As Integer
        Get
            Return _IDNR
        End Get
        Set(value As Integer)
            _IDNR = value
            setzen = True
            ObjektComboBox.SelectedValue = value
            ' A value the list lacks, such as 0, shows no supplier. Mono's list jumps to its first entry on
            ' the first -1; the second -1 stays.
            If Not value.Equals(ObjektComboBox.SelectedValue) Then
                ObjektComboBox.SelectedIndex = -1
                ObjektComboBox.SelectedIndex = -1
            End If
            setzen = False
        End Set
    End Property

    Private Sub LieferantControl_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            FillComboBox(ObjektComboBox, SQL, "Lieferant", "IDNR")
            ' Shows the supplier already set; none for 0.
            IDNR = _IDNR
        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub

    Private Sub ObjektComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ObjektComboBox.SelectedIndexChanged
        Try
            If Not setzen AndAlso VarType(ObjektComboBox.SelectedValue) = VariantType.Integer Then
                IDNR = CInt(ObjektComboBox.SelectedValue)
                RaiseEvent IDNRChanged(IDNR)
            End If
        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub

    Private Sub ObjektComboBox_TextUpdate(sender As System.Object, e As System.EventArgs) Handles ObjektComboBox.TextUpdate
        Try
            ' Emptying the text by typing resets the supplier to 0 and reports it.
            If ObjektComboBox.Text = "" Then
                IDNR = 0
                RaiseEvent IDNRChanged(0)
            End If
        Catch ex As Exception
            HandleAppError(ex, Nothing)
        End Try
    End Sub
End Class
