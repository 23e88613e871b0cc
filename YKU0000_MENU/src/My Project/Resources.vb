Namespace My.Resources

    ' The program's resources: Holiday is the empty database that the build makes from Holiday.sql.
    Friend Module Resources

        Friend ReadOnly Property Holiday() As Byte()
            Get
                Using s As System.IO.Stream = GetType(Resources).Assembly.GetManifestResourceStream("Holiday.mdb")
                    Dim buf(CInt(s.Length) - 1) As Byte
                    s.Read(buf, 0, buf.Length)
                    Return buf
                End Using
            End Get
        End Property

    End Module

End Namespace
