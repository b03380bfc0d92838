Imports Xunit

Public Class clsCodifica4096Test
    <Fact>
    Public Sub CodeEDecodeSonoInversiEIs4096NumRifiutaIMalformati()
        Dim cod As New WindowsApplication1.clsCodifica4096
        For Each Numero As ULong In {0UL, 4096UL, ULong.MaxValue}
            Assert.True(cod.Is4096Num(cod.Code(Numero)))
            Assert.Equal(Numero, cod.Decode(cod.Code(Numero)))
        Next
        ' Digit 64 * first + second, most significant first: "10" is 64, "0100" is 4096.
        Assert.Equal(64UL, cod.Decode("10"))
        Assert.Equal(4096UL, cod.Decode("0100"))
        ' One past ULong.MaxValue: digit 16 in front of five digits 0.
        Assert.False(cod.Is4096Num("0G" & New String("0"c, 10)))
        For Each Sbagliato In {"", "1", "1-"}
            Assert.False(cod.Is4096Num(Sbagliato), Sbagliato)
        Next
    End Sub
End Class
