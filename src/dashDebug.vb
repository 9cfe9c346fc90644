''' <summary>
''' Copies main.slanguage into a private field on request; its Load handler is empty.
''' </summary>
Public Class dashDebug
    Private sLanguage As Integer
    Private Sub SetLanguege()
        sLanguage = main.slanguage

    End Sub
    Private Sub dashDebug_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
   
End Class
