Imports Xunit
Imports WindowsApplication1

Public Class frmProtezioneTest
    ' There is no licence file here, and no test makes one or computes an unlock code.
    <Fact>
    Public Sub SenzaLicenzaChiedeIlCodiceERifiutaQuelliErrati()
        Dim cod As New clsCodifica4096
        Dim prot As New frmProtezione
        prot.Show()
        Assert.Equal("Manca il codice di sblocco!", prot.lblMsg.Text)
        Assert.True(prot.txtSpaceOfCMask.ReadOnly)
        Assert.True(cod.Is4096Num(prot.txtSpaceOfCMask.Text))
        ' The protection code itself is well formed but is not the unlock code.
        For Each Codice In {"", prot.txtSpaceOfCMask.Text}
            prot.lblMsg.Text = ""
            prot.txtCodiceImmesso.Text = Codice
            prot.btnProvaCodice.PerformClick()
            Assert.Equal("Codice errato!", prot.lblMsg.Text)
            Assert.False(prot.CodiceDiUscita)
        Next
        prot.Close()
    End Sub
End Class
