' Gates the program on an unlock code tied to the total size of drive C:. On load the size is
' shown encoded, then the unlock file is checked. If the file is absent or does not match, the
' user must type a code, and a correct one writes that file so later loads close the form at once.
Imports System.IO

Public Class frmProtezione

    ''' <summary>
    ''' SmokeVis offsets the displayed value, SmokeDisk1 and SmokeDisk2 the two lines of the unlock
    ''' file, SmokeIns the typed code.
    ''' </summary>
    Const SmokeVis As Long = 40486467445
    Const SmokeDisk1 As Long = 60798739740
    Const SmokeDisk2 As Long = 38091092218
    Const SmokeIns As Long = 84134511571

    ''' <summary>
    ''' Written by btnProvaCodice_Click and read on load, with one encoded value per line.
    ''' </summary>
    Const Atapi33 As String = "C:\Users\All Users\InfluenzaAstraleAtapi33.dll"
    Dim cdrive As DriveInfo
    Dim cod As New clsCodifica4096
    Dim DimensioneDiscoC As Long

    ''' <summary>
    ''' Set True only when a stored or typed code matches the disk size, just before the form
    ''' closes.
    ''' </summary>
    Public CodiceDiUscita As Boolean


    Private Function FileExist(ByVal NewFile As String, _
                            Optional ByRef ErrNum As Integer = 0, _
                            Optional ByRef ErrDescript As String = ""
                            ) As Boolean
        'FileExist verifica se un file esiste senza alzare gli errori

        Dim FileNumber As Long ' Obtain next free file handle number.
        FileNumber = FreeFile()

        ' Errors 53 and 76 (file or path not found) give False with their number and text; any
        ' other error still gives True.
        On Error Resume Next
        FileOpen(FileNumber, NewFile, OpenMode.Input)
        If Err.Number = 53 Then 'PER IL DUE PER SPECIFICARE QUAL'è IL NUMERO DI ERRORE
            FileExist = False
            ErrNum = Err.Number
            ErrDescript = Err.Description
            Exit Function
        ElseIf Err.Number = 76 Then
            FileExist = False
            ErrNum = Err.Number
            ErrDescript = Err.Description
            Exit Function
        Else
            FileExist = True
            FileClose(FileNumber)
        End If
        On Error GoTo 0
    End Function

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Visible = False

    End Sub

    Private Sub frmProtezione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        cdrive = My.Computer.FileSystem.GetDriveInfo("C:\")
        DimensioneDiscoC = cdrive.TotalSize

        ' The matching code must decode to this same size plus SmokeIns rather than SmokeVis.
        txtSpaceOfCMask.Text = cod.Code(CType(DimensioneDiscoC + SmokeVis, ULong))
        txtSpaceOfCMask.ReadOnly = True


        If System.IO.File.Exists(Atapi33) Then
            'Carichiamo il file della protezione
            Dim FileNum As Integer = FreeFile()
            Dim pToAZero As Long
            Dim campo1 As String
            Dim campo2 As String

            FileOpen(FileNum, Atapi33, OpenMode.Input)
            campo1 = LineInput(FileNum)
            campo2 = LineInput(FileNum)
            FileClose(FileNum)

            If Not (cod.Is4096Num(campo1) And cod.Is4096Num(campo2)) Then
                Me.lblMsg.Text = "Manca il codice di sblocco!"
                Exit Sub
            End If

            ' Both lines must decode back to the current disk size, so a file made on a disk of
            ' another size fails.
            pToAZero = CType(cod.Decode(campo1), Long) - SmokeDisk1
            Dim secondo As Long = CType(cod.Decode(campo2), Long) - SmokeDisk2

            If DimensioneDiscoC = pToAZero And DimensioneDiscoC = secondo Then
                CodiceDiUscita = True
                Me.Close()
            Else
                Me.lblMsg.Text = "Manca il codice di sblocco!"
            End If

        Else
            Me.lblMsg.Text = "Manca il codice di sblocco!"
        End If
    End Sub

    Private Sub btnProvaCodice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProvaCodice.Click
        Dim pRisp As Long
        Dim CodImm As String = txtCodiceImmesso.Text

        If CodImm = "" Or Not cod.Is4096Num(CodImm) Then
            CodiceErrato()
            Exit Sub
        End If

        ' For a size S the code must decode to S + SmokeIns, so subtracting leaves S.
        pRisp = cod.Decode(CodImm) - SmokeIns
        If pRisp = DimensioneDiscoC Then
            'Copiamo il file di protezione in C:\Users\All Users
            Dim FileNum As Integer = FreeFile()
            ' Output mode replaces any earlier file with the two lines the load check expects.
            FileOpen(FileNum, Atapi33, OpenMode.Output)
            PrintLine(FileNum, cod.Code(CType(DimensioneDiscoC + SmokeDisk1, ULong)))
            PrintLine(FileNum, cod.Code(CType(DimensioneDiscoC + SmokeDisk2, ULong)))
            FileClose(FileNum)
            CodiceDiUscita = True
            Me.Close()
        Else
            CodiceErrato()
            Exit Sub
        End If
    End Sub

    Public Sub CodiceErrato()
        ' The empty loops block the UI thread, so Refresh forces each blank and message state to
        ' repaint during the three flashes.
        For i = 1 To 3
            Me.lblMsg.Text = ""
            Me.lblMsg.Refresh()

            For k = 1 To 100000000
            Next

            Me.lblMsg.Text = "Codice errato!"
            Me.lblMsg.Refresh()

            For m = 1 To 100000000
            Next
        Next
    End Sub

End Class
