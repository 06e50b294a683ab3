''' <summary>
''' Builds the box form and checks that it holds thirty slots, each displaying its Pokemon's box
''' icon.
''' </summary>
Public Class SlotTests
    <Fact>
    Public Sub MainFormHoldsABoxOfSlots()
        Dim Slots = New BoxForm().Controls.OfType(Of PKM_Slot)().ToList()
        Assert.Equal(30, Slots.Count)
        Assert.All(Slots, Sub(Slot) Assert.Same(Slot._Pokemon.BoxIcon, Slot.Image))
    End Sub
End Class
