''' <summary>
''' Demo that registers the message assembly with MoonSharp before making a Script, binds one
''' spell-cast message to the Lua global cast and prints six of its fields.
''' </summary>
Module Program
    Sub Main()
        UserData.RegisterAssembly(GetType(NetworkMessage).Assembly)
        Dim script As New Script()
        script.Globals("cast") = New GameActionFightSpellCastMessage(300, 123456789, 987654321, 250, 1, True, 13047UI, 6, New List(Of Integer) From {101, 202})
        script.DoString("
print('spellId', cast.spellId)
print('actionId', cast.actionId)
print('sourceId', cast.sourceId)
print('targetId', cast.targetId)
print('destinationCellId', cast.destinationCellId)
print('portalsIds[1]', cast.portalsIds[1])")
    End Sub
End Module
