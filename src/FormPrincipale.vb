' Form di avvio: tre pulsanti per i suoni del modulo base.
Public Class FormPrincipale
    Inherits Form

    Private Sub FormPrincipale_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim BottoneSi As New Button With {.Text = "Sì", .Left = 12, .Top = 12}
        Dim BottoneNo As New Button With {.Text = "No", .Left = 93, .Top = 12}
        Dim BottoneBlip As New Button With {.Text = "Blip", .Left = 174, .Top = 12}


        ' Collega i pulsanti ai suoni:
        AddHandler BottoneSi.Click, Sub() SuonoSi()
        AddHandler BottoneNo.Click, Sub() SuonoNo()
        AddHandler BottoneBlip.Click, Sub() SuonoBlip()
        Controls.AddRange({BottoneSi, BottoneNo, BottoneBlip})

        ' Imposta il cursore del FORM e dei suoi controlli:
        ImpostaForm(Me)
    End Sub
End Class
