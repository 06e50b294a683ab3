Public Class BoxForm
    Inherits Form
    Public Sub New()
        Text = "PKMDS Box Organizer"
        ' A box holds 30 slots, six to a row.
        For i As Integer = 0 To 29
            Dim Slot As New PKM_Slot
            Slot.SetBounds(40 * (i Mod 6), 40 * (i \ 6), 40, 40)
            Slot._Pokemon = New Pokemon
            Controls.Add(Slot)
        Next
    End Sub
End Class
