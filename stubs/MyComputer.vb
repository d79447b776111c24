' Stand-in for one member of My.Computer.FileSystem: GetDriveInfo. Under Mono there are no drive
' letters, so the framework's GetDriveInfo("C:") throws; this answers for the file system that
' holds the program instead. Every other call of My.Computer goes to the framework as before.
Namespace My

    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem() As MyFileSystem
            Get
                Return New MyFileSystem
            End Get
        End Property
    End Class

    Friend Class MyFileSystem
        Public Function GetDriveInfo(ByVal drive As String) As System.IO.DriveInfo
            Dim best As System.IO.DriveInfo = Nothing
            For Each d As System.IO.DriveInfo In System.IO.DriveInfo.GetDrives()
                If System.Windows.Forms.Application.StartupPath.StartsWith(d.Name) AndAlso (best Is Nothing OrElse d.Name.Length > best.Name.Length) Then best = d
            Next
            Return best
        End Function
    End Class

End Namespace
