Imports b25

' Reads rows from standard input, one a line, cells split by tab in the order cot1, cot2, c3 … c22,
' fills a bcchuan's DataTable1 with them and writes the data set as XML to standard output.
Module Program
    Sub Main()
        Dim ds As New bcchuan()
        Dim line As String = Console.In.ReadLine()
        Do While line IsNot Nothing
            Dim row As bcchuan.DataTable1Row = ds.DataTable1.NewDataTable1Row()
            Dim cells() As String = line.Split(ControlChars.Tab)
            For i As Integer = 0 To cells.Length - 1
                row(i) = cells(i)
            Next
            ds.DataTable1.AddDataTable1Row(row)
            line = Console.In.ReadLine()
        Loop
        ds.WriteXml(Console.Out)
    End Sub
End Module
