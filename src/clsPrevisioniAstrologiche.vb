''' <summary>
''' Builds a repeatable table of pseudo-random values from 1 to 99 from a birth date, then returns
''' one value per calendar day according to its day offset from that date. DataDiNascita must run
''' before PrevisionePerData, since the lookup reads the stored date and the table it fills.
''' </summary>
Public Class clsPrevisioniAstrologiche
    Private gbData As Date
    Private gbAry(110000) As Integer
    Public Sub DataDiNascita(ByVal NewString As String)
        gbData = CDate(NewString)
        ' Rnd(-1) resets the generator so that Randomize with the same tick count rebuilds the
        ' same sequence, so one birth date gives one table.
        Rnd(-1)                              ' Stabilizzo il generatore mediante il comando Randomize avente come argomento il tempo in tick calcolato a paritre dalla mezzanotte onde avere numeri diversi
        Randomize(gbData.Ticks)
        Dim Contatore As Integer
        For Contatore = 1 To 110000
            ' Rnd returns a value in [0,1), so Rnd*99+1 lies in [1,100) and Fix truncates it to
            ' 1..99; for example, 0.5 gives 50.5, kept as 50.
            gbAry(Contatore) = Fix(Rnd(1) * 99 + 1)
            If (gbAry(Contatore) > 99 Or gbAry(Contatore) < 1) Then
                Stop
            End If
        Next
    End Sub
    Public Function PrevisionePerData(ByVal NewData As Date) As Integer
        Dim DifferenzaInGiorni As Long
        Dim ValoreAssoluto As Integer
        ' Callers pass midnight dates, so the tick difference divides into whole days: a birth
        ' date of 1 Jan 2000 and 11 Jan 2000 give 10.
        DifferenzaInGiorni = (NewData.Ticks - gbData.Ticks) / TimeSpan.TicksPerSecond / 60 / 60 / 24
        ' Index 55000 stands for the birth date, so offsets from -55000 to +55000 days stay inside
        ' the table; 10 days later reads entry 55010.
        ValoreAssoluto = gbAry(55000 + DifferenzaInGiorni)
        Debug.Print(ValoreAssoluto)
        Return ValoreAssoluto
    End Function
    Public Function UltimoGiornoDelMese(ByVal NewMese As Integer, ByVal NewAnno As Integer) As Integer
        'Gennaio    (  0)
        'Febbraio   ( 31)
        'Marzo      ( 59)
        'Aprile     ( 90)
        'Maggio     (120)
        'Giugno     (151)
        'Luglio     (181)
        'Agosto     (212)
        'Settembre  (243)
        'Ottobre    (273)
        'Novembre   (304)
        'Dicembre   (334)
        Select Case NewMese - 1
            ' Months are 1-based and the minus 1 maps January to 0; numbers outside 1 to 12 match
            ' no case and return 0.
            Case 0, 2, 4, 6, 7, 9, 11
                UltimoGiornoDelMese = 31
                Exit Function
            Case 3, 5, 8, 10
                UltimoGiornoDelMese = 30
                Exit Function
            Case 1
                ' Gregorian rule: 2024 gives 29, 1900 gives 28 and 2000 gives 29.
                If (NewAnno Mod 4 = 0) Then
                    If (NewAnno Mod 100 = 0) Then
                        If (NewAnno Mod 400 = 0) Then
                            UltimoGiornoDelMese = 29
                            Exit Function
                        Else
                            UltimoGiornoDelMese = 28
                            Exit Function
                        End If
                    Else
                        UltimoGiornoDelMese = 29
                        Exit Function
                    End If
                Else
                    UltimoGiornoDelMese = 28
                End If
                Exit Function
        End Select
    End Function
    Public Function IsDate(ByVal NewString As String) As Boolean
        Dim Data As Date
        Data = Nothing
        On Error GoTo ERRORE
        Data = CDate(NewString)
        ' Only text without a time part is accepted, so "10/05/1990 08:30" returns False.
        If (Data.TimeOfDay.ToString = "00:00:00") Then
            IsDate = True
        Else
            IsDate = False
        End If
        Exit Function
ERRORE:
        ' Error 13 is the type mismatch that CDate raises for text it cannot parse, and it is
        ' reported as False.
        If (Err.Number = 13) Then
            IsDate = False
            Exit Function
        End If
        Stop
    End Function
End Class
