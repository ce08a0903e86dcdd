''' <summary>
''' The shared slots that the other programs of the Pribevel system read: 1000 Singles, slot n at
''' byte 4 * n of the file Pribevel_Slots.bin in the temporary folder (/tmp on Linux), mapped into
''' memory. The map is made from the file because under Mono a map made by name only is not
''' shared between processes.
''' </summary>
Module Slots
    Friend Const SlotCount As Integer = 1000
    Private View As IO.MemoryMappedFiles.MemoryMappedViewAccessor

    ''' <summary>
    ''' A slot outside 0 to 999, such as -1 from a slot box, is written nowhere.
    ''' </summary>
    Friend Sub WriteSlot(ByVal Slot As Integer, ByVal Value As Single)
        If Slot < 0 OrElse Slot >= SlotCount Then Exit Sub
        If View Is Nothing Then
            Dim map As IO.MemoryMappedFiles.MemoryMappedFile = IO.MemoryMappedFiles.MemoryMappedFile.CreateFromFile(IO.Path.Combine(IO.Path.GetTempPath(), "Pribevel_Slots.bin"), IO.FileMode.OpenOrCreate, Nothing, SlotCount * 4)
            View = map.CreateViewAccessor()
        End If
        View.Write(Slot * 4, Value)
    End Sub
End Module
