Public Class Module1Tests

    <Fact>
    Public Sub BitHelpersTouchOnlyTheirBit()
        ' Every bit but bit 3 is set, so a wrong mask shows in the other bits.
        Dim others As Byte = &HF7
        Assert.Equal(CByte(&HFF), Module1.SetBit(others, 3))
        Assert.Equal(others, Module1.ClearBit(&HFF, 3))
        Assert.Equal(others, Module1.ClearBit(others, 3))
        Assert.False(Module1.IsBitSet(others, 3))
        Assert.True(Module1.IsBitSet(others, 2))
        Assert.Equal(CByte(&HFF), Module1.ToggleBit(others, 3))
        Assert.Equal(others, Module1.ToggleBit(&HFF, 3))
    End Sub

End Class
