Imports PokemonDSLib.PokemonLib

Public Class PKM_Slot
    Inherits PictureBox
    Private PKM As Pokemon
    Public Property _Pokemon As Pokemon
        Get
            InitializeDictionaries()
            Return PKM
        End Get
        Set(value As Pokemon)
            PKM = value
            ' Shows the new Pokemon's BoxIcon; assigning Nothing throws here, after PKM has
            ' already been set to Nothing.
            Image = PKM.BoxIcon
        End Set
    End Property
End Class
