''' <summary>
''' Shows a fixed Italian description of the program and a warning about its use for gambling in two
''' text boxes when the form loads; the TextChanged handler for the first box does nothing.
''' </summary>
Public Class frmInformazioniSulProgramma

    Private Sub frmInformazioniSulProgramma_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        TextBox1.Text = "Questo programma calcola in percentuale quanto è positiva " & _
            "l'influenza degli Astri rispetto ogni giorno di calendario " & _
            "basandosi sulla data di nascita della persona che lo consulta."
        TextBox3.Text = "Si avverte che questo programma non da la certezza della vincita, " & _
            "nel caso venga usato per giochi d'azzardo. "
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
