Imports System.Globalization
Imports System.Threading
Imports Xunit
Imports WindowsApplication1

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The main form is made and never shown, so its Load and the protection dialog don't run.
Public Class frmInfluenzaAstraleTest
    Public Sub New()
        ' The Italian culture makes CDate read the dd/MM/yyyy dates the form shows, so 15/03/1980
        ' is 15 March; xUnit builds a new instance, and so runs this, for each test.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
    End Sub

    ''' <summary>
    ''' The five dates from today + Spostamento, each with the score PrevisionePerData gives it.
    ''' </summary>
    Private Sub VerificaFinestra(ByVal frm As frmInfluenzaAstrale, ByVal Spostamento As Integer)
        Dim prev As New clsPrevisioniAstrologiche
        ' A separate instance given the same birth date supplies the expected score for each day.
        prev.DataDiNascita(frm.TextBox1.Text)
        ' Each label holds five space-separated values, one per day, in the same order.
        Dim Giorni() As String = frm.lblData.Text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim Punteggi() As String = frm.lblPrevisioniDelMese.Text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(5, Giorni.Length)
        Assert.Equal(5, Punteggi.Length)
        For Contatore = 0 To 4
            ' Day Contatore of the window is today plus Spostamento plus Contatore, so with
            ' Spostamento -1 the dates run from yesterday to three days ahead.
            Assert.Equal(Today.AddDays(Contatore + Spostamento), CDate(Giorni(Contatore)))
            Assert.Equal(prev.PrevisionePerData(Today.AddDays(Contatore + Spostamento)), CInt(Punteggi(Contatore)))
            Assert.InRange(CInt(Punteggi(Contatore)), 1, 99)
        Next
    End Sub

    <Fact>
    Public Sub CalcolaMostraCinqueGiorniOppureRifiutaLaData()
        Dim frm As New frmInfluenzaAstrale
        frm.TextBox1.Text = "15/03/1980"
        Premi(frm.Button1)
        ' GreenYellow marks an accepted date.
        Assert.Equal(Drawing.Color.GreenYellow, frm.TextBox1.BackColor)
        VerificaFinestra(frm, 0)
        Assert.True(frm.btnPrima.Enabled And frm.btnDopo.Enabled)

        ' An empty text and a date carrying a time are both refused: the box turns red, both
        ' buttons are disabled and both labels are emptied.
        For Each Testo In {"", "15/03/1980 10:30"}
            frm.TextBox1.Text = Testo
            Premi(frm.Button1)
            Assert.Equal(Drawing.Color.Red, frm.TextBox1.BackColor)
            Assert.False(frm.btnPrima.Enabled Or frm.btnDopo.Enabled, Testo)
            Assert.Equal("", frm.lblData.Text & frm.lblPrevisioniDelMese.Text)
        Next
    End Sub

    <Fact>
    Public Sub PrimaEDopoSpostanoLaFinestraDiUnGiorno()
        Dim frm As New frmInfluenzaAstrale
        frm.TextBox1.Text = "29/02/1972"
        Premi(frm.Button1)
        ' Dopo shifts the window one day forward; two Prima clicks then leave it one day before
        ' the starting window.
        Premi(frm.btnDopo)
        VerificaFinestra(frm, 1)
        Premi(frm.btnPrima)
        Premi(frm.btnPrima)
        VerificaFinestra(frm, -1)
    End Sub

    <Fact>
    Public Sub InformazioniImportantiApreLaFinestraModale()
        Dim frm As New frmInfluenzaAstrale
        Dim Info As frmInformazioniSulProgramma = Nothing
        Dim Modale As Boolean
        Dim Orologio As New Windows.Forms.Timer With {.Interval = 200}
        ' The modal dialog keeps Premi from returning, so this timer, which ticks in the dialog's
        ' message loop, finds the dialog, records whether it is modal and closes it.
        AddHandler Orologio.Tick, Sub()
                                      Orologio.Stop()
                                      Info = Application.OpenForms.OfType(Of frmInformazioniSulProgramma)().Single()
                                      Modale = Info.Modal
                                      Info.Close()
                                  End Sub
        Orologio.Start()
        Premi(frm.InformazioniImportantiToolStripMenuItem)
        Assert.True(Modale)
        Assert.Equal("Influenza Astrale", Info.TextBox2.Text)
        Assert.StartsWith("Questo programma", Info.TextBox1.Text)
        Assert.Contains("giochi d'azzardo", Info.TextBox3.Text)
        Assert.True(Info.TextBox1.ReadOnly And Info.TextBox3.ReadOnly)
        Assert.Equal(New Drawing.Size(200, 200), Info.PictureBox1.Image.Size)
    End Sub
End Class
