Public Class SlotTests
    <Fact>
    Public Sub SlotShowsTheBoxIconOfItsPokemon()
        Dim Pkm As New Pokemon
        Dim Slot As New PKM_Slot With {._Pokemon = Pkm}
        Assert.Same(Pkm.BoxIcon, Slot.Image)
        Assert.Same(Pkm, Slot._Pokemon)
    End Sub

    <Fact>
    Public Sub MainFormHoldsABoxOfSlots()
        Dim Slots = New BoxForm().Controls.OfType(Of PKM_Slot)().ToList()
        Assert.Equal(30, Slots.Count)
        Assert.All(Slots, Sub(Slot) Assert.Same(Slot._Pokemon.BoxIcon, Slot.Image))
    End Sub
End Class
