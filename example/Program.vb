''' <summary>
''' Adds a product row per command-line argument and prints its assigned ID and name, then removes
''' the first row and writes the data set as XML.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim ds As New CMSC_WEB2DataSet()
        Dim table = ds.CMSC_WEB2DataSetTable
        For Each name In args
            Try
                Dim added = table.AddCMSC_WEB2DataSetTableRow(name)
                Dim found = table.FindByProductID(added.ProductID)
                Console.WriteLine(found.ProductID & " " & found.Name)
            Catch ex As ArgumentException
                ' An ArgumentException, such as the one the tests get for a 51-character name, is
                ' reported here, and the loop moves on to the next argument.
                Console.WriteLine("Refused: " & ex.Message)
            End Try
        Next
        If table.Count > 0 Then table.RemoveCMSC_WEB2DataSetTableRow(table(0))
        ds.WriteXml(Console.Out)
    End Sub
End Module
