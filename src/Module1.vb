Module Module1

    ' Deklarerer String variabler
    Public Brukernavn As String
    Public Passord As String

    ' Deklarerer vinduene som Form objekter
    Public NyttPassordVindu As New frmNyttPassord
    Public AllerHelligsteVindu As New frmAllerHelligste

End Module
