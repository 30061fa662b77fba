Module ModuloBase
    ''' <summary>
    ''' One shared instance, because Random instances created in quick succession share a
    ''' clock-based seed and would repeat the same numbers.
    ''' </summary>
    Public MioRandom As New Random

    ''' <summary>
    ''' Only the form's direct controls get the cursor; controls inside containers keep theirs. The
    ''' relative path resolves against the current directory, and any failure is swallowed, leaving
    ''' the default cursor.
    ''' </summary>
    Public Sub ImpostaForm(ByRef QualeForm As System.Windows.Forms.Form)
        ' Dichiarazione variabili locali:
        Dim QualeControl As System.Windows.Forms.Control


        ' Inizio routine:
        Try
            ' Imposta il cursore del FORM:
            QualeForm.Cursor = New Cursor("Bigmaus.cur")

            ' Scorre tutti i controlli del FORM attivo:
            For Each QualeControl In QualeForm.Controls
                ' Imposta il cursore del controllo:
                QualeControl.Cursor = New Cursor("Bigmaus.cur")
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sound files are read from the suoni folder under the application directory.
    ''' </summary>
    Public Sub SuonoSi()
        Dim MiaRiproduzione As LibIvana.clsSuoni


        ' Carica le classi necessarie:
        MiaRiproduzione = New LibIvana.clsSuoni
        ' ******************************************************


        ' Inizializza la gestione del suono:
        With MiaRiproduzione
            ' Ferma eventuali suoni presenti:
            .Stoppa()

            ' Nome file audio:
            .FileName = My.Application.Info.DirectoryPath & "\suoni\si.wav"

            ' Avvia la riproduzione del file audio:
            .Play()
        End With
    End Sub

    Public Sub SuonoNo()
        Dim MiaRiproduzione As LibIvana.clsSuoni


        ' Carica le classi necessarie:
        MiaRiproduzione = New LibIvana.clsSuoni
        ' ******************************************************


        ' Inizializza la gestione del suono:
        With MiaRiproduzione
            ' Ferma eventuali suoni presenti:
            .Stoppa()

            ' Nome file audio:
            .FileName = My.Application.Info.DirectoryPath & "\suoni\no.wav"

            ' Avvia la riproduzione del file audio:
            .Play()
        End With
    End Sub

    ''' <summary>
    ''' Unlike SuonoSi and SuonoNo, this does not call Stoppa before playing.
    ''' </summary>
    Public Sub SuonoBlip()
        Dim MiaRiproduzione As LibIvana.clsSuoni


        ' Carica le classi necessarie:
        MiaRiproduzione = New LibIvana.clsSuoni
        ' ******************************************************


        ' Inizializza la gestione del suono:
        With MiaRiproduzione
            ' Nome file audio:
            .FileName = My.Application.Info.DirectoryPath & "\suoni\blip.wav"

            ' Avvia la riproduzione del file audio:
            .Play()
        End With
    End Sub
End Module
