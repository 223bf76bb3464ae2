Imports Microsoft.VisualStudio.TestTools.UnitTesting
''' <summary>
''' Runs Main with and without arguments and checks the Singles read back from the temp Slots file.
''' </summary>
<TestClass>
Public Class Tests
    <TestMethod>
    Sub ValuesGoToTheirSlotsThenAllRest()
        Dim f = IO.Path.GetTempPath & "Slots"
        BelneNo.Main({"1.5", "-2"})
        Assert.AreEqual(-2F, BitConverter.ToSingle(IO.File.ReadAllBytes(f), 4))
        BelneNo.Main({})
        ' Byte 20 is index 5, the sixth Single.
        Assert.IsTrue(Single.IsNaN(BitConverter.ToSingle(IO.File.ReadAllBytes(f), 20)))
    End Sub
End Class
