Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading

''' <summary>
''' The online-order pop-up (PopUp) and the program's side of the task queue (Main's timer and command handler).
''' </summary>
Public Class PopUpTests
    Implements IDisposable

    ''' <summary>
    ''' These are the settings the pop-up reads; Clean deletes their rows, so each test starts from
    ''' the pop-up's defaults.
    ''' </summary>
    Private Shared ReadOnly Vars() As String = {PopUp.POPUP_NICHT_ZEIGEN, PopUp.POPUP_AUTOMATISCH_SCHLIESSEN, PopUp.ONLINE_ORDERS_SOFORT_DRUCKEN,
        PopUp.ONLINE_ORDERS_SOFORT_ABSCHLIESSEN, PopUp.ONLINE_ORDERS_SOFORT_ABSCHLIESSEN_NACH_ZEIT}

    ''' <summary>
    ''' Collects each command raised through the shared CommandRequestEvent while the test runs,
    ''' that is, every command sent directly rather than queued.
    ''' </summary>
    Private received As New List(Of IntraSellCommand)
    ''' <summary>
    ''' The number of rows in tasks at the moment of the latest direct command; a value of 0 proves
    ''' that the command went out before anything was queued.
    ''' </summary>
    Private tasksAtCommand As Long

    ''' <summary>
    ''' Cleaning comes before the handler is added, and each test starts with an empty tasks table
    ''' and no stored pop-up settings.
    ''' </summary>
    Public Sub New()
        TestDb.Verbinden()
        Clean()
        AddHandler SyveMex_Base.ModuleGlobal.CommandRequestEvent, AddressOf OnCommand
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The event is shared and static, so the handler must be removed; otherwise it would keep
        ' this instance alive and record the commands of later tests.
        RemoveHandler SyveMex_Base.ModuleGlobal.CommandRequestEvent, AddressOf OnCommand
        ' Shown pop-ups stay in Application.OpenForms between tests, so they are disposed here;
        ' ToList takes a copy because disposing removes forms from that collection.
        For Each pop As PopUp In Application.OpenForms.OfType(Of PopUp).ToList()
            pop.Dispose()
        Next
        Clean()
    End Sub

    Private Sub Clean()
        TestDb.Execute("delete from tasks")
        For Each name As String In Vars
            TestDb.Execute("delete from ofvars where Name = @p0", name)
        Next
    End Sub

    Private Sub OnCommand(ByVal cmd As IntraSellCommand)
        received.Add(cmd)
        tasksAtCommand = CLng(TestDb.Scalar("select count(*) from tasks"))
    End Sub

    ''' <summary>The commands waiting in the tasks table, oldest first.</summary>
    Private Function Queued() As List(Of IntraSellVorgangCommand)
        Dim commands As New List(Of IntraSellVorgangCommand)
        ' Each row's Parameter column is turned back into a command object, so the tests can
        ' compare command kinds, Typ and Nummer.
        For Each row As DataRow In OpenRecordsetInMemory(New MySql.Data.MySqlClient.MySqlCommand("select Parameter from tasks order by Id")).Rows
            commands.Add(CommandSerializer.Deserialize(row("Parameter")))
        Next
        Return commands
    End Function

    Private Function QueuedCommands() As IntraSellCommands()
        ' Only the command kinds, in queue order, so an array comparison checks both which
        ' commands were queued and their order.
        Return Queued().Select(Function(c) c.command).ToArray()
    End Function

    Private Function Show(ByVal nummer As Integer, Optional ByVal transportMethode As String = "Zustellung") As PopUp
        ' The label shows Typ and Nummer joined by a hyphen, for example AU-9101, not the second
        ' argument.
        Return PopUp.ShowPopUp("Shop", "T-" & nummer, "AU", nummer, transportMethode, Nothing)
    End Function

    <Fact>
    Public Sub ShowPopUp_QueuesNeuAndPrint_AbschliessenOnlyBySetting_ShowPopUp2WithoutRequestCommandsQueuesNothing()
        Dim pop As PopUp = Show(9101)
        Assert.True(pop.Visible)
        Assert.Equal("AU-9101", pop.LabelTypNummer.Text)
        ' With no settings stored, showing an order queues Neu and then Print, and nothing else.
        Assert.Equal({IntraSellCommands.Neu, IntraSellCommands.Print}, QueuedCommands())
        Assert.All(Queued(), Sub(c) Assert.Equal("AU-9101", c.Typ & "-" & c.Nummer))

        ' The queue is emptied between steps, so each check sees only the tasks of the following
        ' call.
        TestDb.Execute("delete from tasks")
        SetVarValueBool(PopUp.ONLINE_ORDERS_SOFORT_ABSCHLIESSEN, True)
        Show(9101)
        ' The setting adds Abschliessen after Neu and Print.
        Assert.Equal({IntraSellCommands.Neu, IntraSellCommands.Print, IntraSellCommands.Abschliessen}, QueuedCommands())

        TestDb.Execute("delete from tasks")
        Using caller As New PopUp
            ' With False as the last argument, ShowPopUp2 shows the form but queues no task.
            Assert.True(caller.ShowPopUp2("Shop", "T-9101", "AU", 9101, "Zustellung", Nothing, False).Visible)
        End Using
        Assert.Empty(Queued())
    End Sub

    <Fact>
    Public Sub ShowError_ShowsPopUpWithItsMessageWithoutDocumentActions_QueuesNothing()
        PopUp.ShowError("Shop", "T-9102", "Artikel unbekannt", Nothing)
        ' Forms from earlier tests were disposed in Dispose, so the newest PopUp in OpenForms is
        ' the one ShowError just opened.
        Dim pop As PopUp = Application.OpenForms.OfType(Of PopUp).Last()
        Assert.True(pop.Visible)
        Assert.False(pop.ButtonPrint.Enabled)
        Assert.False(pop.ButtonAnsehen.Enabled)
        ' The error text goes into the label that otherwise holds the delivery time, and the print
        ' and view buttons are disabled.
        Assert.Equal("Artikel unbekannt", pop.LabelZustllzeit.Text)
        Assert.Empty(Queued())
    End Sub

    <Fact>
    Public Sub TimeButton_SendsInfoDirectly_QueuesAbschliessenBySetting_ThenCloses()
        Dim pop As PopUp = Show(9103)
        TestDb.Execute("delete from tasks")
        pop.Button30Min.PerformClick()
        ' The delivery-time info is raised directly as a single command, while tasksAtCommand
        ' being 0 shows that Abschliessen was queued only afterwards.
        Dim info = Assert.IsType(Of IntraSellVorgangInfoCommand)(Assert.Single(received))
        Assert.Equal("30", info.Info)
        Assert.Equal(9103, info.Nummer)
        Assert.Equal(0L, tasksAtCommand)
        Assert.Equal({IntraSellCommands.Abschliessen}, QueuedCommands())
        ' After a time button is clicked the pop-up disposes itself.
        Assert.True(pop.IsDisposed)

        ' With this setting False, a time button sends its info but queues nothing.
        SetVarValueBool(PopUp.ONLINE_ORDERS_SOFORT_ABSCHLIESSEN_NACH_ZEIT, False)
        pop = Show(9103)
        TestDb.Execute("delete from tasks")
        pop.Button2Std.PerformClick()
        ' Index 1 because received still holds the 30-minute info from the first click; the
        ' two-hour button sends the text shown instead of a number.
        Assert.Equal("nach Wunsch", CType(received(1), IntraSellVorgangInfoCommand).Info)
        Assert.Empty(Queued())
    End Sub

    <Fact>
    Public Sub Absagen_SetsStatusStorniertDirectly_ThenQueuesAbsagen()
        Dim pop As PopUp = Show(9104)
        TestDb.Execute("delete from tasks")
        ' Cancelling sends the status change directly and queues Absagen only after it has gone
        ' out.
        pop.ButtonAbsagen.PerformClick()
        Dim status = Assert.IsType(Of IntraSellVorgangStatusCommand)(Assert.Single(received))
        Assert.Equal(IntraSellCommands.Status, status.command)
        Assert.Equal("storniert", status.Status)
        Assert.Equal(0L, tasksAtCommand)
        Assert.Equal({IntraSellCommands.Absagen}, QueuedCommands())
    End Sub

    <Fact>
    Public Sub CheckBoxClick_WritesItsVar_LoadDoesNot()
        Dim pop As PopUp = Show(9105)
        ' A lambda, so each call reads the stored value anew.
        Dim wert = Function() TestDb.Scalar("select Wert from ofvars where Name = @p0", PopUp.ONLINE_ORDERS_SOFORT_DRUCKEN)
        Assert.True(pop.cbSofortDruck.Checked)
        ' The box is checked by default, yet loading the form writes no row for its setting.
        Assert.Null(wert())

        ' A click as the user makes it: CheckBox.OnClick toggles the box and raises Click.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pop.cbSofortDruck, {EventArgs.Empty})
        ' The click unchecks the box and stores its new state as the string "False".
        Assert.Equal("False", wert())
    End Sub

    <Fact>
    Public Sub DeliveryTime_WarnsForLaterAndOldOrders_NotForNow()
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        ' The delivery time inside the transport method is formatted as dd.MM.yyyy, so the test
        ' sets a German culture; the old culture is restored in Finally so code run later on this
        ' thread is not affected.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Try
            ' Three hours ahead gives the warning for a later delivery.
            Dim spaeter As PopUp = Show(9106, "Zustellung " & Now.AddHours(3).ToString("dd.MM.yyyy HH:mm:ss"))
            Assert.True(spaeter.LabelWarningSpaeter.Visible)
            Assert.Equal("Zustellung ist für SPÄTER!", spaeter.LabelWarningSpaeter.Text)

            ' Three hours back gives the old-order warning instead; the same label carries both
            ' texts.
            Dim alt As PopUp = Show(9106, "Zustellung " & Now.AddHours(-3).ToString("dd.MM.yyyy HH:mm:ss"))
            Assert.True(alt.LabelWarningSpaeter.Visible)
            Assert.Equal("Achtung: Alte Bestellung!", alt.LabelWarningSpaeter.Text)

            ' A time of now shows neither warning.
            Assert.False(Show(9106, "Zustellung " & Now.ToString("dd.MM.yyyy HH:mm:ss")).LabelWarningSpaeter.Visible)
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub MainTimer_OnPcWithSignatureUnit_RunsQueuedCommand_MainLogsItWithItsDocumentWithoutNotiz()
        ' A random number in this range makes a clash with an existing AU document unlikely.
        Dim nummer As Integer = New Random().Next(100000000, 2000000000)
        Dim ini As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "IntraSell.ini")
        ' Nothing means the ini file did not exist, so Finally deletes it instead of restoring it.
        Dim iniBefore As String = If(File.Exists(ini), File.ReadAllText(ini), Nothing)
        ' A document without Notiz, as most are.
        TestDb.Execute("INSERT INTO buchvorgang (Nummer, Typ, KundNr) VALUES (@p0, 'AU', 0)", nummer)
        Try
            ' The ini is replaced by this single line, which makes the program take the setup with
            ' a signature unit.
            File.WriteAllText(ini, "SIGNATUREINHEIT=1" & Environment.NewLine)
            Using logForm As New SyveMex.Log, main As New SyveMex.Main
                ' The log window is shown so that the log line written by Main lands in its text
                ' box.
                logForm.Show()
                ' As Main_Load wires it.
                AddHandler SyveMex_Base.ModuleGlobal.CommandRequestEvent, AddressOf main.CommandRequested
                Try
                    ' The command goes out on the shared event, where both Main's handler and this
                    ' test's OnCommand receive it.
                    SyveMex_Base.ModuleGlobal.RequestCommand(New IntraSellVorgangCommand With {.command = IntraSellCommands.Print, .Typ = "AU", .Nummer = nummer})
                    ' OnTick is the protected method a Windows Forms Timer calls on each interval;
                    ' calling it through reflection runs one tick at once, without starting the
                    ' timer or waiting for it.
                    TestDb.MitMeldungenSchliessen(Sub() main.TimerTasks.GetType().GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.TimerTasks, {EventArgs.Empty}))
                Finally
                    ' Removed in Finally so the shared event does not keep a reference to Main
                    ' after End Using disposes it.
                    RemoveHandler SyveMex_Base.ModuleGlobal.CommandRequestEvent, AddressOf main.CommandRequested
                End Try
                Assert.Contains("Command Print für Vorgang AU-" & nummer, logForm.LogTextBox.Text)
                ' The tick took the queued command out of tasks after running it.
                Assert.Empty(Queued())
            End Using
        Finally
            ' Puts back the ini file as it was before the test, or deletes it if it did not exist.
            If iniBefore Is Nothing Then File.Delete(ini) Else File.WriteAllText(ini, iniBefore)
            TestDb.Execute("DELETE FROM buchvorgang WHERE Typ = 'AU' AND Nummer = @p0", nummer)
        End Try
    End Sub

    <Fact>
    Public Sub VorgangInBearbeitung_FromListRow_TakesItsValues_NullMethodThrows()
        ' The row comes from a fresh table and is never added to it; the typed setters work on
        ' such a detached row.
        Dim row As dsVorgaenge.buchVorgangListeRow = New dsVorgaenge.buchVorgangListeDataTable().NewbuchVorgangListeRow()
        row.Typ = "AU"
        row.Nummer = 9107
        row.KundNr = 12
        row.Abgeschlossen = False
        row.Ausgedruckt = True
        row.Bezahlt = False
        row.TransportMethode = "Zustellung"
        row.ZahlungsMethode = "Bar"
        row.Zahlungsbedingung = "sofort"
        row.Notiz = "Online"
        Dim vorgang As New VorgangInBearbeitung(row)
        Assert.Equal("AU-9107", vorgang.ToString())
        Assert.Equal("Zustellung", vorgang.LieferMethode)
        Assert.Equal(0, vorgang.MitarbeiterNr)
        ' MitarbeiterNr and SummeBrutto are not set on the row, and the object reports 0 for both.
        Assert.Equal(0D, vorgang.SummeBrutto)

        row.SetTransportMethodeNull()
        ' The typed getter of a null TransportMethode throws StrongTypingException, which the
        ' constructor lets pass to the caller.
        Assert.Throws(Of StrongTypingException)(Function() New VorgangInBearbeitung(row))
    End Sub

End Class
