Module Module1

    ' Deklarerer String variabler
    Public Brukernavn As String
    Public Passord As String

    ' Deklarerer FormName som ett Form objekt
    Public NyttPassordVindu As New frmNyttPassord
    Public AllerHelligsteVindu As New frmAllerHelligste

End Module
