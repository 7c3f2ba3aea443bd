' The library's example: binds a dsCRIS to an XML file, adds one card interaction, saves it
' merged with what the file holds, reads the file back and prints every interaction.
Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length < 9 Then
            Console.WriteLine("usage: Example <file.xml> <FamilyID> <PAN> <interaction date> <clinic ID> <clinic name> <card reader ID> <user name> <interaction type>")
            Return 1
        End If

        Dim file As New dsCRIS(New FileInfo(args(0)))
        Dim ds1 As New dsCRIS()
        ds1.CardInteraction.AddCardInteractionRow(CLng(args(1)), args(2), Date.Parse(args(3), CultureInfo.InvariantCulture), CInt(args(4)), args(5), CInt(args(6)), args(7), CInt(args(8)))
        file.WriteXml(ds1)

        Dim saved As New dsCRIS()
        If file.ReadXml(saved) IsNot Nothing Then
            For Each row As dsCRIS.CardInteractionRow In saved.CardInteraction
                Console.WriteLine(String.Join(vbTab, row.InteractionDate.ToString("yyyy-MM-dd HH:mm:ss"), row.FamilyID, row.PAN, row.ClinicID, row.ClinicName, row.CardReaderID, row.Username, row.InteractionType))
            Next
        End If
        Return 0
    End Function

End Module
