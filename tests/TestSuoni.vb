' Sotto Mono, WinForms usato da più thread insieme non apre il display: i test girano uno alla volta.
<Assembly: Xunit.v3.Parallelization(Mode:=Xunit.Sdk.ParallelMode.None)>

Public Class TestSuoni
    ' Con i file spediti, i tre suoni partono senza eccezioni:
    <Fact>
    Public Sub ISuoniPartono()
        SuonoSi()
        SuonoNo()
        SuonoBlip()
    End Sub
End Class
