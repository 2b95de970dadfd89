''' <summary>
''' Shows Form3 and Form6, then runs the application until Form5 closes.
''' </summary>
Module Module1

    Sub Main()
        Dim Uppdatera As New Form3
        Uppdatera.Show()
        Dim Anvandare As New Form6
        Anvandare.Show()
        Application.Run(New Form5)
    End Sub

End Module
