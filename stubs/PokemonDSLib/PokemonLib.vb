' Stand-in for the PokemonDSLib library, which no registry serves: only the members this program calls.
Public Module PokemonLib
    Public Sub InitializeDictionaries()
        ' The library's lookup tables are not part of this stand-in.
    End Sub

    Public Class Pokemon
        ' The box art is missing: a blank placeholder icon.
        Public ReadOnly Property BoxIcon As System.Drawing.Image = New System.Drawing.Bitmap(32, 32)
    End Class
End Module
