Imports Xunit
Imports WindowsApplication1

Public Class AvvioTest
    ' The program's own start runs in a domain of its own, so that the end of its message loop
    ' reaches none of the other tests' windows.
    <Fact>
    Public Sub ChiudendoLaProtezioneIlProgrammaFinisce()
        Dim Dominio As AppDomain = AppDomain.CreateDomain("Avvio", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Dim Prova As Avvio = Dominio.CreateInstanceAndUnwrap(GetType(Avvio).Assembly.FullName, GetType(Avvio).FullName)
        Prova.Avvia()
        Assert.True(Prova.Modale)
        Assert.False(Prova.Sbloccato)
        Assert.False(Prova.RimastoAperto)
        AppDomain.Unload(Dominio)
    End Sub
End Class

''' <summary>
''' Starts the program and closes its protection dialog without unlocking it.
''' </summary>
Public Class Avvio
    Inherits MarshalByRefObject
    Public Modale, Sbloccato, RimastoAperto As Boolean

    Public Sub Avvia()
        Dim Protezione As frmProtezione = Nothing
        Dim Orologio As New Timer With {.Interval = 300}
        AddHandler Orologio.Tick, Sub()
                                      If Protezione Is Nothing Then
                                          Protezione = Application.OpenForms.OfType(Of frmProtezione)().FirstOrDefault()
                                          Modale = Protezione IsNot Nothing AndAlso Protezione.Modal
                                          Protezione?.Close()
                                      Else
                                          ' The main form should have closed and ended the program by now.
                                          Orologio.Stop()
                                          RimastoAperto = True
                                          Application.Exit()
                                      End If
                                  End Sub
        Orologio.Start()
        GetType(frmInfluenzaAstrale).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Orologio.Stop()
        Sbloccato = Protezione.CodiceDiUscita
    End Sub
End Class
