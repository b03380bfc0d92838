Public Class clsCodifica4096
    ''' <summary>
    ''' The 64 symbols; a base-4096 digit is written as two of them, 64 * first + second.
    ''' </summary>
    Const Simboli As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz+/"

    Public Function Code(ByVal NewNumero As ULong) As String
        Dim Resto As Integer
        Code = ""
        ' The most significant digit comes first, so each new digit goes in front.
        Do
            Resto = NewNumero Mod 4096UL
            Code = Simboli.Chars(Resto \ 64) & Simboli.Chars(Resto Mod 64) & Code
            NewNumero \= 4096UL
        Loop While NewNumero > 0
    End Function

    ''' <summary>
    ''' Reads only what Is4096Num accepts.
    ''' </summary>
    Public Function Decode(ByVal NewString As String) As ULong
        Decode = 0
        For Contatore = 0 To Len(NewString) - 1 Step 2
            Decode = Decode * 4096UL + Cifra(NewString, Contatore)
        Next Contatore
    End Function

    Public Function Is4096Num(ByVal NewString As String) As Boolean
        Dim Valore As ULong = 0
        If (Len(NewString) = 0 Or Len(NewString) Mod 2 = 1) Then
            Return False
        End If
        For Each Simbolo As Char In NewString
            If (Simboli.IndexOf(Simbolo) < 0) Then
                Return False
            End If
        Next
        ' Valore * 4096 + digit must stay within ULong at every step.
        For Contatore = 0 To Len(NewString) - 1 Step 2
            If (Valore > (ULong.MaxValue - Cifra(NewString, Contatore)) \ 4096UL) Then
                Return False
            End If
            Valore = Valore * 4096UL + Cifra(NewString, Contatore)
        Next Contatore
        Return True
    End Function

    Private Function Cifra(ByVal NewString As String, ByVal NewPosizione As Integer) As ULong
        Return Simboli.IndexOf(NewString.Chars(NewPosizione)) * 64 + Simboli.IndexOf(NewString.Chars(NewPosizione + 1))
    End Function
End Class
