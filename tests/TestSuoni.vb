' Sotto Mono, WinForms in test paralleli a volte non apre il display o fa cadere il runtime: uno alla volta.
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
