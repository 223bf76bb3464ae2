Imports System.IO.MemoryMappedFiles
Namespace Pribevel
    Module Slots
        ' Motor slots for the motor driver: Singles, slot n at byte n * 4.
        ReadOnly View As MemoryMappedViewAccessor = MemoryMappedFile.CreateFromFile(IO.Path.GetTempPath & "Slots", IO.FileMode.OpenOrCreate, Nothing, 4000).CreateViewAccessor()
        Sub WriteSlot(slot As Integer, value As Single)
            View.Write(slot * 4, value)
        End Sub
    End Module
End Namespace
