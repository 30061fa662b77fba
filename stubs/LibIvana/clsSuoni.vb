' Sostituto della libreria LibIvana: i membri che il programma usa, con System.Media.SoundPlayer.
Public Class clsSuoni
    ' Ultimo lettore avviato, da qualunque istanza, perché Stoppa lo fermi:
    Private Shared UltimoLettore As System.Media.SoundPlayer

    Public Property FileName As String

    Public Sub Play()
        Dim MioLettore As New System.Media.SoundPlayer(FileName)


        ' Carica qui il file, perché un file mancante sollevi l'eccezione al chiamante
        ' e non chiuda il programma dal thread di Mono:
        MioLettore.Load()
        MioLettore.Play()
        UltimoLettore = MioLettore
    End Sub

    Public Sub Stoppa()
        If UltimoLettore IsNot Nothing Then UltimoLettore.Stop()
    End Sub
End Class
