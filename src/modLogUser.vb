''' <summary>
''' Holds LogUser, the plain record of the logged-in user's ID, login and names.
''' </summary>
Public Module modLogUser
    Public Class LogUser
        Public ID As Integer
        Public Login As String
        Public Imie As String
        Public Nazwisko As String
    End Class
End Module
