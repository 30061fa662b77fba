Public Class TestCursore
    ' Il FORM e i suoi controlli diretti prendono Bigmaus; un pulsante in un pannello tiene il suo:
    <Fact>
    Public Sub SoloIControlliDiretti()
        Dim MioPannello As New Panel
        Dim MioBottone As New Button With {.Cursor = Cursors.Hand}


        MioPannello.Controls.Add(MioBottone)
        Using MioForm As New Form
            MioForm.Controls.Add(MioPannello)
            ImpostaForm(MioForm)
            Assert.NotSame(Cursors.Default, MioForm.Cursor)
            Assert.NotSame(Cursors.Default, MioPannello.Cursor)
            Assert.Same(Cursors.Hand, MioBottone.Cursor)
        End Using
    End Sub

    ' Senza Bigmaus.cur nella cartella corrente, resta il cursore predefinito:
    <Fact>
    Public Sub SenzaFileCursorePredefinito()
        Dim MiaCartella As String = Environment.CurrentDirectory


        Using MioForm As New Form
            ' La cartella dei suoni non ha Bigmaus.cur:
            Environment.CurrentDirectory = "suoni"
            Try
                ImpostaForm(MioForm)
            Finally
                Environment.CurrentDirectory = MiaCartella
            End Try
            Assert.Same(Cursors.Default, MioForm.Cursor)
        End Using
    End Sub

    ' All'avvio, FormPrincipale ha il cursore Bigmaus:
    <Fact>
    Public Sub FormPrincipaleHaIlCursore()
        Using MioForm As New FormPrincipale
            MioForm.Show()
            Assert.NotSame(Cursors.Default, MioForm.Cursor)
        End Using
    End Sub
End Class
