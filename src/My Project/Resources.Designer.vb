Namespace My.Resources

    ''' <summary>
    ''' The program's embedded resources.
    ''' </summary>
    Friend Module Resources

        ''' <summary>
        ''' The APACHE II score-sheet template (Resources\DYtemplate.txt) that both APACHE forms load
        ''' into their grid: the sheet's fixed labels, one line a row, its cells separated by tabs.
        ''' </summary>
        Friend ReadOnly Property DYtemplate() As Byte()
            Get
                Using stream As IO.Stream = GetType(Resources).Assembly.GetManifestResourceStream("DYtemplate"), bytes As New IO.MemoryStream
                    stream.CopyTo(bytes)
                    Return bytes.ToArray()
                End Using
            End Get
        End Property
    End Module
End Namespace
