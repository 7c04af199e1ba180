''' <summary>
''' xUnit tests that expose message objects to MoonSharp Lua and check what scripts read back. Run
''' registers the assembly, binds one value as a global in a fresh Script and joins the script's
''' returned values with spaces. Other checks read constructor-set fields directly from .NET to
''' confirm that base constructors filled the inherited fields.
''' </summary>
Public Class MessageTests

    ''' <summary>
    ''' A new Script on each call keeps the globals of one test out of another.
    ''' </summary>
    Private Shared Function Run(ByVal name As String, ByVal value As Object, ByVal code As String) As String
        UserData.RegisterAssembly(GetType(NetworkMessage).Assembly)
        Dim script As New Script()
        script.Globals(name) = value
        ' ToPrintString renders each returned value as Lua prints it, such as true for a Boolean,
        ' so expected strings use Lua spelling.
        Return String.Join(" ", script.DoString(code).Tuple.Select(Function(v) v.ToPrintString()))
    End Function

    <Fact>
    Public Sub LuaReadsTheFieldsASpellCastGotThroughItsConstructorChain()
        Dim message As New GameActionFightSpellCastMessage(300, 123456789, 987654321, 250, 1, True, 13047UI, 6, New List(Of Integer) From {101, 202})
        ' Reading the expected values back, the arguments map to actionId 300, sourceId, targetId,
        ' destinationCellId 250, critical 1, silentCast True, spellId 13047, spellLevel 6 and
        ' portalsIds; [2] is expected to give 202, the second entry.
        Assert.Equal("13047 6 300 123456789 987654321 250 1 true 202",
                     Run("m", message, "return m.spellId, m.spellLevel, m.actionId, m.sourceId, m.targetId, m.destinationCellId, m.critical, m.silentCast, m.portalsIds[2]"))
    End Sub

    <Fact>
    Public Sub LuaReadsATriggeredEffectsParametersByTheirProtocolNames()
        Dim effect As New FightTriggeredEffect() With {.param2 = 2, .param3 = 3}
        ' param1 is never set, so the expected 0 is the field's default value.
        Assert.Equal("0 2 3", Run("e", effect, "return e.param1, e.param2, e.param3"))
    End Sub

    <Fact>
    Public Sub TriggerEffectAndCautiousMovementsFillTheirBaseFields()
        Dim trigger As New GameActionFightTriggerEffectMessage(5, 2.5, 7, 42)
        ' Arguments (5, 2.5, 7, 42) map to actionId 5, sourceId 2.5, targetId 7 and boostUID 42;
        ' the UI suffixes give the expected array an unsigned element type.
        Assert.Equal({5UI, 42UI}, {trigger.actionId, trigger.boostUID})
        Assert.Equal({2.5, 7.0}, {trigger.sourceId, trigger.targetId})

        Dim keys As New List(Of Short) From {3, 4}
        Dim movement As New GameCautiousMapMovementMessage(keys, -1, 99)
        ' Assert.Same requires the constructor to keep the caller's list itself, not a copy.
        Assert.Same(keys, movement.keyMovements)
        Assert.Equal(CSByte(-1), movement.forcedDirection)
        Assert.Equal(99.0, movement.actorId)

        Dim request As New GameCautiousMapMovementRequestMessage(keys, 1234)
        ' The same keys list is passed again, so both messages now share one List instance.
        Assert.Same(keys, request.keyMovements)
        Assert.Equal(1234.0, request.mapId)
    End Sub

    <Fact>
    Public Sub RegistrationReadsNestedTypesAndSkipsFinalInt64()
        Dim spawn As New GameContextBasicSpawnInformation(2, True, New FinalInt64())
        Dim summons As New GameContextSummonsInformation(Nothing, 3, New EntityLook(), Nothing, New List(Of GameContextBasicSpawnInformation) From {spawn})
        ' summons[1] is the single spawn, giving teamId 2 and alive true; look holds a registered
        ' EntityLook, so type() returns userdata, and the two Nothing arguments are not read by
        ' this script.
        Assert.Equal("3 2 true userdata", Run("s", summons, "return s.wave, s.summons[1].teamId, s.summons[1].alive, type(s.look)"))
        ' FinalInt64 must stay unregistered, and reading informations from Lua is then expected to
        ' raise ScriptRuntimeException.
        Assert.False(UserData.IsTypeRegistered(GetType(FinalInt64)))
        Assert.Throws(Of ScriptRuntimeException)(Sub() Run("s", summons, "return s.summons[1].informations"))
    End Sub
End Class
