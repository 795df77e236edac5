Partial Class Scan
    Inherits System.Windows.Forms.Form

    Public WithEvents Timer5 As Timer

    ''' <summary>
    ''' Writes the given resource object's bytes to filepath.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        ' A failed cast or write ends the method quietly. The caller gets no exception or return
        ' value to tell success from failure.
        Try
            ' CType only accepts a value that is already a Byte array. Anything else, including
            ' Nothing as a source of bytes, throws before any file is touched.
            Dim bytes As Byte() = CType(file, Byte())
            ' The True argument appends rather than overwrites, so saving twice to the same path
            ' leaves the bytes in the file twice. For example, a 10-byte resource saved twice
            ' gives a 20-byte file. Delete the file first if a fresh copy is wanted.
            My.Computer.FileSystem.WriteAllBytes(filepath, bytes, True)
        Catch ex As Exception
        End Try
    End Sub
End Class
