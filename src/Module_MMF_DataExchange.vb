Module Module_MMF_DataExchange
    ''' <summary>
    ''' Send "No Coord" to all motors
    ''' </summary>
    Friend Sub MMF_SleepToAll()
        Dim firstSlot As Integer = BelneNo.mFirstMotorSlot
        For i As Integer = 0 To BelneNo.NumMotorSlots - 1
            ' NaN is the "no position" marker, so each motor rests.
            Pribevel.Slots.WriteSlot(firstSlot + i, Single.NaN)
        Next
    End Sub
    ''' <summary>
    ''' Send current values to Motors Slots
    ''' (for the physical motors to close the loop)
    ''' </summary>
    Friend Sub MMF_SendValues()
        Dim firstSlot As Integer = BelneNo.mFirstMotorSlot
        ' Joint(i) goes to slot firstSlot + i, so Joint needs at least NumMotorSlots entries.
        For i As Integer = 0 To BelneNo.NumMotorSlots - 1
            Pribevel.Slots.WriteSlot(firstSlot + i, CSng(BelneNo.Joint(i).OutValue))
        Next
    End Sub
End Module
