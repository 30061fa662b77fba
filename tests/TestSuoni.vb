Public Class TestSuoni
    ' Lo scheduler dei Timer di Mono nasce qui: se nascesse all'uscita del runner, Mono cadrebbe.
    Shared Sub New()
        Task.Delay(1)
    End Sub

    ' Con i file spediti, i tre suoni partono senza eccezioni:
    <Fact>
    Public Sub ISuoniPartono()
        SuonoSi()
        SuonoNo()
        SuonoBlip()
    End Sub
End Class
