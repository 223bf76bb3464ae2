''' <summary>
''' Parses each command-line argument into the matching joint's output value, then calls
''' MMF_SleepToAll if none were given, else MMF_SendValues.
''' </summary>
Public Module Module_Main
    Friend Const NumMotorSlots As Integer = 6
    Friend mFirstMotorSlot As Integer
    Friend Structure JointData
        Friend OutValue As Double
    End Structure
    Friend Joint(NumMotorSlots - 1) As JointData
    Sub Main(args As String())
        For i As Integer = 0 To args.Length - 1
            ' Val gives 0 for non-numeric text.
            Joint(i).OutValue = Val(args(i))
        Next
        If args.Length = 0 Then MMF_SleepToAll() Else MMF_SendValues()
    End Sub
End Module
