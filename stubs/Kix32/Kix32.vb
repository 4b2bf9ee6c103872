' A stand-in for the KiXtart interpreter, built to Kix32.exe with file version 4.66 so that the
' editor's Debug menu has something to run where KiXtart itself is not to be had. It takes
' KiXtart's command line, script [-d] [-f] [-i] [-t] [-u:password], reads the script and exits 0,
' or exits 1 when the script cannot be read. With -t it writes the script's text beside it with
' the .kx extension, standing in for the pretokenized file; the other switches are accepted and
' ignored.
Module Kix32

    Function Main(ByVal args As String()) As Integer
        Dim script As String
        Try
            script = IO.File.ReadAllText(args(0))
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
        If args.Contains("-t") Then IO.File.WriteAllText(IO.Path.ChangeExtension(args(0), ".kx"), script)
        Return 0
    End Function

End Module
