''' <summary>
''' Shows daily forecast values for a birth date. On load, a modal protection dialog decides whether
''' the form stays open. A valid birth date seeds the shared prediction object, and the labels then
''' list five consecutive days, each with one value, starting at today plus gbSpostamento. The two
''' arrow buttons move that window by one day per press, and entering a new date resets it to today.
''' The arrow buttons are enabled only after a successful seed, so their lookups follow
''' DataDiNascita.
''' </summary>
Public Class frmInfluenzaAstrale
    Dim prot As New frmProtezione
    Dim objPrevAstro As New clsPrevisioniAstrologiche
    Dim gbSpostamento As Integer
    Dim GraphicsFun As System.Drawing.Graphics

    Private Sub frmInfluenzaAstrale_Paint(ByVal sender As Object, _
ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        lblPrevisioniDelMese.Text = ""
        lblData.Text = ""
        ' Each new birth date restarts the window at today, so later arrow presses count from
        ' zero.
        gbSpostamento = 0
        If (objPrevAstro.IsDate(TextBox1.Text)) Then
            TextBox1.BackColor = System.Drawing.Color.GreenYellow
            objPrevAstro.DataDiNascita(Me.TextBox1.Text)

            For Contatore = 0 To 4
                lblData.Text = lblData.Text & Now.AddDays(Contatore).Date & "  "
                ' Right(" " & n, 2) pads one-digit values so the columns line up: 7 becomes " 7"
                ' and 42 stays "42".
                lblPrevisioniDelMese.Text = lblPrevisioniDelMese.Text & Microsoft.VisualBasic.Right(" " & objPrevAstro.PrevisionePerData(Now.AddDays(Contatore).Date), 2) & Space(10)
            Next Contatore
            btnPrima.Enabled = True
            btnDopo.Enabled = True
        Else
            btnPrima.Enabled = False
            btnDopo.Enabled = False
            TextBox1.BackColor = System.Drawing.Color.Red
            TextBox1.Focus()
        End If
    End Sub
    Private Sub VisualizzaMese(ByVal X As Integer, ByVal Y As Integer, ByVal Mese As Integer, ByVal Anno As Integer)
        For Contatore1 = 1 To 5
            For Contatore2 = 1 To 7

            Next Contatore2
        Next Contatore1
    End Sub

    Private Sub frmInfluenzaAstrale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblPrevisioniDelMese.Text = ""
        Me.lblData.Text = ""
        prot.ShowDialog()
        ' CodiceDiUscita, set by the dialog, decides the outcome: true frees the dialog and keeps
        ' this form, and false closes it.
        If (prot.CodiceDiUscita) Then
            prot.Dispose()
        Else
            Me.Close()
        End If
        Exit Sub
    End Sub

    Private Sub btnPrima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrima.Click
        Me.lblPrevisioniDelMese.Text = ""
        Me.lblData.Text = ""
        ' After two presses the window covers today-2 through today+2.
        gbSpostamento -= 1
        For Contatore = 0 To 4
            lblData.Text = lblData.Text & Now.AddDays(Contatore + gbSpostamento).Date & "  "
            lblPrevisioniDelMese.Text = lblPrevisioniDelMese.Text & Microsoft.VisualBasic.Right(" " & objPrevAstro.PrevisionePerData(Now.AddDays(Contatore + gbSpostamento).Date), 2) & Space(10)
        Next Contatore

    End Sub

    Private Sub btnDopo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDopo.Click
        Me.lblPrevisioniDelMese.Text = ""
        Me.lblData.Text = ""
        ' Gives the same display as btnPrima, but moved one day later per press.
        gbSpostamento += 1
        For Contatore = 0 To 4
            lblData.Text = lblData.Text & Now.AddDays(Contatore + gbSpostamento).Date & "  "
            lblPrevisioniDelMese.Text = lblPrevisioniDelMese.Text & Microsoft.VisualBasic.Right(" " & objPrevAstro.PrevisionePerData(Now.AddDays(Contatore + gbSpostamento).Date), 2) & Space(10)
        Next Contatore
    End Sub

    Private Sub InformazioniImportantiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformazioniImportantiToolStripMenuItem.Click
        frmInformazioniSulProgramma.ShowDialog()
    End Sub
End Class
