' Reads the ISO 19139 record named on the command line and writes it back to standard output
' with the document's own prefixes.
Module Program
    Function Main(args As String()) As Integer
        Dim serializer As New XmlSerializer(GetType(MD_Metadata))
        Dim record As MD_Metadata
        Try
            Using reader As New StreamReader(args(0))
                record = CType(serializer.Deserialize(reader), MD_Metadata)
            End Using
        Catch ex As InvalidOperationException
            Console.Error.WriteLine(ex.Message & " " & ex.InnerException?.Message)
            Return 1
        End Try
        serializer.Serialize(Console.Out, record, record.xmlns)
        Console.Out.WriteLine()
        Return 0
    End Function
End Module
