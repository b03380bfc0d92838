' Stand-in for drive C: of the Windows host, built in only where the OS is not Windows: here
' My.Computer.FileSystem.GetDriveInfo answers with the root file system "/" of this machine.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As New DiscoC

        Public Class DiscoC
            Public Function GetDriveInfo(ByVal drive As String) As System.IO.DriveInfo
                Return New System.IO.DriveInfo("/")
            End Function
        End Class
    End Class
End Namespace
