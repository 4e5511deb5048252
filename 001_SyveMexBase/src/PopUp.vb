' Shows a notification window for an incoming order from an external system and forwards order
' commands for it to IntraSell. ShowPopUp builds and shows the form; showing it raises Load, which
' fills the labels and checkboxes from stored boolean settings and, when RequestCommands is set,
' immediately queues the Neu, Print and Abschliessen commands. The buttons then send delivery-time
' info, cancellation, open or print commands for the same Typ and Nummer. Each settings checkbox
' writes its value back under a shared key, so a change affects later popups, and ShowError reuses
' the form as an error notice with the order actions disabled.
Imports System.Text.RegularExpressions
Imports IntraSell_DLL

Public Class PopUp

    ''' <summary>
    ''' Shared by every instance and read in Load as the picture box background, so a logo set by
    ''' ShowError stays in place for popups created later.
    ''' </summary>
    Public Shared extSystemLogo As Image

    Public Property ExtSystem As String
    Public Property Nummer As Integer
    Public Property Typ As String
    Public Property Zustellzeit As String

    ''' <summary>
    ''' Defaults to True, so Load queues the commands unless a caller turns this off.
    ''' </summary>
    Public Property RequestCommands As Boolean = True

    Private SoundPlayer As New SoundPlayer(Me)
    Public Shared POPUP_NICHT_ZEIGEN As String = "POPUP_NICHT_ZEIGEN"

    ''' <summary>
    ''' Returns the shown form, or Nothing if any step throws.
    ''' </summary>
    Public Shared Function ShowPopUp(ExtSystem As String, ExtSystemOrderId As String, Typ As String, Nummer As Integer, TransportMethode As String, ExtSystemImage As Image, Optional RequestCommands As Boolean = True) As PopUp
        Try

            Dim pop = New PopUp With {
                .ControlBox = False,
                .ExtSystem = ExtSystem & " order: " & ExtSystemOrderId,
                .Typ = Typ,
                .Nummer = Nummer,
                .Zustellzeit = TransportMethode,
                .RequestCommands = RequestCommands,
                .TopMost = True}
            pop.PictureBoxSystem.Image = ExtSystemImage
            ' Runs before Show so the warning label's state is already set when the form first
            ' appears.
            CheckDelayedDelivery(pop, TransportMethode)
            Dim hide As Boolean = VarValue_DefaultBool(POPUP_NICHT_ZEIGEN, False)
            ' für tests immer anzeigen wenn Woher
            If ExtSystemOrderId = "woher" Then hide = False
            If hide Then pop.TopMost = False
            ' Show is called even when the popup is to be hidden, because Load, and with it the
            ' command requests, runs only when the form is shown; the form is then hidden at once
            ' and, with TopMost cleared, stays out of the way.
            pop.Show()
            If hide Then pop.Hide()
            Return pop
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Shared Sub CheckDelayedDelivery(pop As PopUp, transportMethode As String)
        Try
            ' Each digit group may be empty, so the pattern also matches text with no digits;
            ' DateTime.Parse then throws, and the catch below reports it while the label stays
            ' untouched.
            Dim regex As Regex = New Regex("([0-9]*\.[0-9]*\.[0-9]* [0-9]*:[0-9]*:[0-9]*)")
            Dim match As Match = regex.Match(transportMethode)
            If match.Success Then
                Console.WriteLine("RESULT: [{0}]", match.Value)
                ' Parsed with the current culture, so the day and month order follows the machine
                ' settings.
                Dim vorlauf = DateTime.Parse(match.Value)
                Dim diff As TimeSpan = vorlauf - DateTime.Now

                ' Example: a time 3 hours ahead gives 3 > 2 and shows the label with its designer
                ' text; 3 hours in the past gives -3 < -2 and turns the label into an old-order
                ' warning; anything from -2 to 2 hours hides it.
                If diff.TotalHours > 2 Then
                    pop.LabelWarningSpaeter.Visible = True
                Else
                    If diff.TotalHours < -2 Then
                        pop.LabelWarningSpaeter.Text = "Achtung: Alte Bestellung!"
                        pop.LabelWarningSpaeter.Visible = True
                    Else
                        pop.LabelWarningSpaeter.Visible = False
                    End If
                End If
            End If
        Catch ex As Exception
            HandleAppError(ex, "CheckDelayedDelivery", True)
        End Try
    End Sub

    ''' <summary>
    ''' Only this instance's RequestCommands is changed; the form returned is a new one created by
    ''' the shared ShowPopUp, and this instance is never shown.
    ''' </summary>
    Public Function ShowPopUp2(ExtSystem As String, ExtSystemOrderId As String, Typ As String, Nummer As Integer, TransportMethode As String, ExtSystemImage As Image, Optional RequestCommands As Boolean = True) As PopUp
        Try
            Me.RequestCommands = RequestCommands
            Return ShowPopUp(ExtSystem, ExtSystemOrderId, Typ, Nummer, TransportMethode, ExtSystemImage, RequestCommands)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Sub PopUp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            PictureBoxSystem.BackgroundImage = extSystemLogo
            LabelSystem.Text = ExtSystem
            LabelTypNummer.Text = Typ & "-" & Nummer
            LabelZustllzeit.Text = Zustellzeit
            ' These assignments set Checked from code and raise no Click, so loading never writes
            ' the settings back.
            cbPopUpSofortSchliessen.Checked = VarValue_DefaultBool(POPUP_AUTOMATISCH_SCHLIESSEN, True)
            cbPRINT_ZWEITE_RECHNUNG_FUER_ZUSTELLUNGEN.Checked = VarValue_DefaultBool(PRINT_ZWEITE_RECHNUNG_FUER_ZUSTELLUNGEN, False)
            cbSofortAbschliessenNachZeit.Checked = VarValue_DefaultBool(ONLINE_ORDERS_SOFORT_ABSCHLIESSEN_NACH_ZEIT, True)
            cbPopUpNichtZeigen.Checked = VarValue_DefaultBool(POPUP_NICHT_ZEIGEN, False)
            cbSofortDruck.Checked = VarValue_DefaultBool(ONLINE_ORDERS_SOFORT_DRUCKEN, True)
            cbBeep.Checked = VarValue_DefaultBool(POPUP_BEEP, True)
            If RequestCommands Then RequestCommandsNow()
        Catch ex As Exception
            HandleAppError(ex, "PopUp_Load", True)
        End Try

        Try
            ' Kept in its own Try so that a failure while filling the form does not suppress the
            ' sound.
            If cbBeep.Checked Then SoundPlayer.SoundPlay(2, 400, False)
        Catch ex As Exception
            HandleAppError(ex, "PopUp_Load", True)
        End Try
    End Sub
    ''' <summary>
    ''' The error text goes in Zustellzeit and Typ stays Nothing, so the type label reads "-0".
    ''' </summary>
    Public Shared Sub ShowError(extSystem As String, ExtSystemOrderId As String, ErrorMsg As String, ExtSystemImage As Bitmap)
        Try

            Dim pop = New PopUp With {
            .ExtSystem = extSystem & " order: " & ExtSystemOrderId, .Zustellzeit = ErrorMsg, .RequestCommands = False}

            pop.DisableActions()
            pop.TopMost = True
            ' Assigned before Show because Load copies this shared logo into the picture box.
            PopUp.extSystemLogo = ExtSystemImage
            pop.TopMost = True
            pop.Show()
        Catch ex As Exception
            Debug.Print("Fehler in ShowError. Error: " & ex.Message)
        End Try

    End Sub
#Region "IntraSell Commands"
    ''' <summary>
    ''' Each key string equals its field name and is passed to VarValue_DefaultBool and
    ''' SetVarValueBool.
    ''' </summary>
    Public Shared POPUP_AUTOMATISCH_SCHLIESSEN As String = "POPUP_AUTOMATISCH_SCHLIESSEN"
    Public Shared ONLINE_ORDERS_SOFORT_DRUCKEN As String = "ONLINE_ORDERS_SOFORT_DRUCKEN"
    Public Shared PRINT_ZWEITE_RECHNUNG_FUER_ZUSTELLUNGEN As String = "PRINT_ZWEITE_RECHNUNG_FUER_ZUSTELLUNGEN"
    Public Shared ONLINE_ORDERS_SOFORT_ABSCHLIESSEN As String = "ONLINE_ORDERS_SOFORT_ABSCHLIESSEN"
    Public Shared ONLINE_ORDERS_SOFORT_ABSCHLIESSEN_NACH_ZEIT As String = "ONLINE_ORDERS_SOFORT_ABSCHLIESSEN_NACH_ZEIT"
    Public Shared POPUP_BEEP As String = "POPUP_BEEP"

    ''' <summary>
    ''' Commands go out in a fixed order, Neu, then Print, then Abschliessen, each gated by its
    ''' stored setting. The checkboxes are updated to match the values used.
    ''' </summary>
    Public Sub RequestCommandsNow()

        ModuleGlobal.RequestCommand(New IntraSellVorgangCommand() With {.command = IntraSellCommands.Neu, .Typ = Typ, .Nummer = Nummer})

        Dim print = VarValue_DefaultBool(ONLINE_ORDERS_SOFORT_DRUCKEN, True)
        cbSofortDruck.Checked = print
        If print Then
            ModuleGlobal.RequestCommand(New IntraSellVorgangCommand() With {.command = IntraSellCommands.Print, .Typ = Typ, .Nummer = Nummer})
        End If

        Dim close = VarValue_DefaultBool(ONLINE_ORDERS_SOFORT_ABSCHLIESSEN, False)
        cbSofortAbschliessen.Checked = close
        If close Then ModuleGlobal.RequestCommand(New IntraSellVorgangCommand() With {.command = IntraSellCommands.Abschliessen, .Typ = Typ, .Nummer = Nummer})

    End Sub

    ''' <summary>
    ''' When the immediate-close setting is on, this returns without sending anything, since that
    ''' setting is what gates Abschliessen in RequestCommandsNow. Otherwise Abschliessen is sent
    ''' only if the after-time setting is on (default True).
    ''' </summary>
    Public Sub RequestCommandsAbschliessenNachZeit()
        Dim close = VarValue_DefaultBool(ONLINE_ORDERS_SOFORT_ABSCHLIESSEN, False)
        cbSofortAbschliessen.Checked = close
        If close Then Return
        Dim close2 = VarValue_DefaultBool(ONLINE_ORDERS_SOFORT_ABSCHLIESSEN_NACH_ZEIT, True)
        cbSofortAbschliessenNachZeit.Checked = close2
        If close2 Then ModuleGlobal.RequestCommand(New IntraSellVorgangCommand() With {.command = IntraSellCommands.Abschliessen, .Typ = Typ, .Nummer = Nummer})

    End Sub

    Private Sub ButtonAnsehen_Click(sender As Object, e As EventArgs) Handles ButtonAnsehen.Click
        ModuleGlobal.RequestCommand(New IntraSellVorgangCommand() With {.command = IntraSellCommands.Open, .Typ = Typ, .Nummer = Nummer})
    End Sub

    Private Sub ButtonAbbrechen_Click(sender As Object, e As EventArgs) Handles ButtonAbbrechen.Click
        ' FormClosing disposes the timer again on every close path, including the automatic closes
        ' in Information and ButtonAbsagen_Click.
        TimerSound.Dispose()
        Close()

    End Sub

    Private Sub ButtonPrint_Click(sender As Object, e As EventArgs) Handles ButtonPrint.Click
        ModuleGlobal.RequestCommand(New IntraSellVorgangCommand() With {.command = IntraSellCommands.Print, .Typ = Typ, .Nummer = Nummer})
    End Sub

    Private Sub Button15Min_Click(sender As Object, e As EventArgs) Handles Button15Min.Click
        ' Each duration button disables itself so its info can be sent only once from this popup.
        Button15Min.Enabled = False
        Information("15")

    End Sub
    Private Sub Button30Min_Click(sender As Object, e As EventArgs) Handles Button30Min.Click
        Button30Min.Enabled = False
        Information("30")
    End Sub
    Private Sub Button45Min_Click(sender As Object, e As EventArgs) Handles Button45Min.Click
        Button45Min.Enabled = False
        Information("45")
    End Sub
    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        Button60.Enabled = False
        Information("60")
    End Sub
    Private Sub Button90_Click(sender As Object, e As EventArgs) Handles Button90.Click
        Button90.Enabled = False
        Information("90")
    End Sub
    Private Sub Button2Std_Click(sender As Object, e As EventArgs) Handles Button2Std.Click
        Button2Std.Enabled = False
        ' Sends the text "nach Wunsch" instead of a number of minutes.
        Information("nach Wunsch")
    End Sub
    ''' <summary>
    ''' Sends the chosen delivery time as an Info command through RequestCommandDirekt rather than
    ''' ModuleGlobal.RequestCommand, then may close the order. The cancel button is enabled
    ''' afterwards, and the form closes if auto-close is on (default True).
    ''' </summary>
    Private Sub Information(infoCMD As String)
        Try

            RequestCommandDirekt(New IntraSellVorgangInfoCommand() With {
                    .command = IntraSellCommands.Info, .Typ = Typ, .Nummer = Nummer, .Info = infoCMD})


            RequestCommandsAbschliessenNachZeit()

            ButtonAbbrechen.Enabled = True
            If VarValue_DefaultBool(POPUP_AUTOMATISCH_SCHLIESSEN, True) Then Close()


        Catch ex As Exception
            ' Reported with no method name and the flag False, unlike the other handlers.
            HandleAppError(ex, Nothing, False)
        End Try
    End Sub


    Private Sub ButtonAbsagen_Click(sender As Object, e As EventArgs) Handles ButtonAbsagen.Click
        Try


            ' The status "storniert" goes out through RequestCommandDirekt before the Absagen
            ' command is queued through ModuleGlobal.RequestCommand.
            RequestCommandDirekt(New IntraSellVorgangStatusCommand() With {
                    .command = IntraSellCommands.Status, .Typ = Typ, .Nummer = Nummer, .Status = "storniert"})
            ModuleGlobal.RequestCommand(New IntraSellVorgangCommand() With {.command = IntraSellCommands.Absagen, .Typ = Typ, .Nummer = Nummer})
            If VarValue_DefaultBool(POPUP_AUTOMATISCH_SCHLIESSEN, True) Then Close()
        Catch ex As Exception
            HandleAppError(ex, "ButtonAbsagen_Click", True)
        End Try

    End Sub

#End Region

#Region "Konfigurations - Checkboxes"
    ''' <summary>
    ''' The handlers in this region run on Click, after the user's toggle has already changed
    ''' Checked, and store the new value.
    ''' </summary>
    Private Sub cbSofortDruck_Click(sender As Object, e As EventArgs) Handles cbSofortDruck.Click
        Try
            SetVarValueBool(ONLINE_ORDERS_SOFORT_DRUCKEN, cbSofortDruck.Checked)
        Catch ex As Exception
            HandleAppError(ex, "cbSofortDruck_Click", True)
        End Try
    End Sub

    Private Sub TimerSound_Tick(sender As Object, e As EventArgs) Handles TimerSound.Tick
        Try
            ' The repeating beep plays only while the form is visible, so popups hidden through
            ' the hide setting stay silent.
            If cbBeep.Checked AndAlso Visible Then SoundPlayer.SoundPlay(1, 0, True)
        Catch ex As Exception
            HandleAppError(ex, "TimerSound_Tick", True)
        End Try


    End Sub

    Private Sub PopUp_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        TimerSound.Dispose()
    End Sub

    ''' <summary>
    ''' Bound to Click despite its name, so the Checked assignments in RequestCommandsNow and
    ''' RequestCommandsAbschliessenNachZeit do not store anything.
    ''' </summary>
    Private Sub cbSofortAbschliessen_CheckedChanged(sender As Object, e As EventArgs) Handles cbSofortAbschliessen.Click
        Try
            SetVarValueBool(ONLINE_ORDERS_SOFORT_ABSCHLIESSEN, cbSofortAbschliessen.Checked)
        Catch ex As Exception
            HandleAppError(ex, "cbSofortAbschliessen_CheckedChanged", True)
        End Try
    End Sub

    Private Sub cbSofortAbschliessenNachZeit_CheckedChanged(sender As Object, e As EventArgs) Handles cbSofortAbschliessenNachZeit.Click
        Try
            SetVarValueBool(ONLINE_ORDERS_SOFORT_ABSCHLIESSEN_NACH_ZEIT, cbSofortAbschliessenNachZeit.Checked)
        Catch ex As Exception
            HandleAppError(ex, "cbSofortAbschliessenNachZeit_CheckedChanged", True)
        End Try
    End Sub

    Private Sub cbPopUpSofortSchliessen_Click(sender As Object, e As EventArgs) Handles cbPopUpSofortSchliessen.Click
        Try
            SetVarValueBool(POPUP_AUTOMATISCH_SCHLIESSEN, cbPopUpSofortSchliessen.Checked)

        Catch ex As Exception
            HandleAppError(ex, "cbPopUpSofortSchliessen_Click", True)
        End Try

    End Sub

    Private Sub cbPRINT_ZWEITE_RECHNUNG_FUER_ZUSTELLUNGEN_Click(sender As Object, e As EventArgs) Handles cbPRINT_ZWEITE_RECHNUNG_FUER_ZUSTELLUNGEN.Click
        Try
            SetVarValueBool(PRINT_ZWEITE_RECHNUNG_FUER_ZUSTELLUNGEN, cbPRINT_ZWEITE_RECHNUNG_FUER_ZUSTELLUNGEN.Checked)
        Catch ex As Exception
            HandleAppError(ex, "cbPRINT_ZWEITE_RECHNUNG_FUER_ZUSTELLUNGEN_Click", True)
        End Try
    End Sub


    Private Sub cbBeep_Click(sender As Object, e As EventArgs) Handles cbBeep.Click
        Try
            SetVarValueBool(POPUP_BEEP, cbBeep.Checked)
        Catch ex As Exception
            ' Errors here are reported under the name of the second-invoice handler.
            HandleAppError(ex, "cbPRINT_ZWEITE_RECHNUNG_FUER_ZUSTELLUNGEN_Click", True)
        End Try
    End Sub

    Private Sub ButtonEinstellungen_Click(sender As Object, e As EventArgs) Handles ButtonEinstellungen.Click
        ' Toggles the settings panel on each click.
        PanelEinstellungen.Visible = Not PanelEinstellungen.Visible
    End Sub

    Private Sub cbPopUpNichtZeigen_Click(sender As Object, e As EventArgs) Handles cbPopUpNichtZeigen.Click
        Try
            ' This stored value is what ShowPopUp reads to decide whether later popups are hidden.
            SetVarValueBool(POPUP_NICHT_ZEIGEN, cbPopUpNichtZeigen.Checked)
        Catch ex As Exception
            HandleAppError(ex, "cbPopUpNichtZeigen", True)
        End Try
    End Sub

    ''' <summary>
    ''' Used by ShowError, where there is no real order to open or print.
    ''' </summary>
    Public Sub DisableActions()
        ButtonAnsehen.Enabled = False
        ButtonPrint.Enabled = False
    End Sub
#End Region

End Class
