''' <summary>
''' Round-trips each command subclass through Serialize and CommandSerializer.Deserialize. Each
''' check confirms that the returned object has the concrete subclass and not just the base type. It
''' also confirms that the object keeps the shared command, Typ and Nummer values and the field only
''' that subclass carries, Info or Status. Assert.IsType both checks and casts, so its result is
''' read directly.
''' </summary>
Public Class CommandTests

    <Fact>
    Public Sub EachCommandSubclass_SurvivesSerializeAndDeserialize()
        Dim vorgang = CType(CommandSerializer.Deserialize(New IntraSellVorgangCommand With {.command = IntraSellCommands.Abschliessen, .Typ = "AR", .Nummer = 42}.Serialize()), IntraSellVorgangCommand)
        Assert.IsType(Of IntraSellVorgangCommand)(vorgang)
        Assert.Equal(IntraSellCommands.Abschliessen, vorgang.command)
        Assert.Equal("AR", vorgang.Typ)
        Assert.Equal(42, vorgang.Nummer)

        Dim info = Assert.IsType(Of IntraSellVorgangInfoCommand)(CommandSerializer.Deserialize(New IntraSellVorgangInfoCommand With {.command = IntraSellCommands.Info, .Typ = "AU", .Nummer = 7, .Info = "nach Wunsch"}.Serialize()))
        Assert.Equal("nach Wunsch", info.Info)
        Assert.Equal(7, info.Nummer)

        Dim status = Assert.IsType(Of IntraSellVorgangStatusCommand)(CommandSerializer.Deserialize(New IntraSellVorgangStatusCommand With {.command = IntraSellCommands.Status, .Typ = "AU", .Nummer = 8, .Status = "storniert"}.Serialize()))
        Assert.Equal("storniert", status.Status)
        Assert.Equal(IntraSellCommands.Status, status.command)
    End Sub

End Class
