' Converts the number typed in an externally supplied text box by a rate read from the application
' variable KURS_EUR_LEV, dividing for ButtonEur and multiplying for ButtonLv. Each click re-reads
' the rate, overwrites the box and pushes the result into its data bindings, so TextBoxMoney must
' be set before any click.
Imports IntraSell_DLL
Imports SyveMex_Base
Public Class Calculator
    Public Property TextBoxMoney As TextBox
    Public Property Kurs As Decimal = 1.955D 'Old LEV/EUR Parity

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ButtonEur_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEur.Click
        Try
            ' The variable holds the rate in thousandths, so the default "1995" gives Kurs =
            ' 1.995, replacing the property's initial value on every click.
            Kurs = FunctionsVars.VarValue_Default("KURS_EUR_LEV", "1995") / 1000D
            ' Non-numeric or empty text leaves the box untouched and writes nothing back.
            If IsNumeric(TextBoxMoney.Text) Then
                Dim Value As Decimal = CDec(TextBoxMoney.Text)
                ' Rounds to whole units: 100 / 1.995 ≈ 50.13 becomes 50.
                TextBoxMoney.Text = Decimal.Round(Value / Kurs)
                Uebernehmen()
            End If
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub

    Private Sub ButtonLv_Click(sender As System.Object, e As System.EventArgs) Handles ButtonLv.Click
        Try
            Kurs = FunctionsVars.VarValue_Default("KURS_EUR_LEV", "1995") / 1000D
            If IsNumeric(TextBoxMoney.Text) Then
                Dim Value As Decimal = CDec(TextBoxMoney.Text)
                ' Keeps two decimals: 100 * 1.995 = 199.5.
                TextBoxMoney.Text = Decimal.Round(Value * Kurs, 2)
                Uebernehmen()
            End If
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex, Nothing)
        End Try
    End Sub

    ''' <summary>Writes the converted amount into the field the box is bound to, as leaving the box after typing it would.</summary>
    Private Sub Uebernehmen()
        For Each b As Binding In TextBoxMoney.DataBindings
            b.WriteValue()
        Next
    End Sub

    Private Sub Calculator_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
