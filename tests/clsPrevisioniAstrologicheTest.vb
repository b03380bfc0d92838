Imports Xunit

Public Class clsPrevisioniAstrologicheTest
    <Fact>
    Public Sub UltimoGiornoDelMeseSegueMesiEAnniBisestili()
        Dim prev As New WindowsApplication1.clsPrevisioniAstrologiche
        Assert.Equal(31, prev.UltimoGiornoDelMese(1, 2023))
        Assert.Equal(30, prev.UltimoGiornoDelMese(4, 2023))
        ' 2000 is divisible by 400, so February has 29 days; 1900 is divisible by 100 but not by
        ' 400, so 28.
        Assert.Equal(29, prev.UltimoGiornoDelMese(2, 2000))
        Assert.Equal(28, prev.UltimoGiornoDelMese(2, 1900))
        Assert.Equal(29, prev.UltimoGiornoDelMese(2, 2024))
        Assert.Equal(28, prev.UltimoGiornoDelMese(2, 2023))
        ' Month 0 lies outside 1 to 12 and gives 0.
        Assert.Equal(0, prev.UltimoGiornoDelMese(0, 2023))
    End Sub
End Class
