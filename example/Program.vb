''' <summary>
''' For each command-line path, copies the file's FileInfo details into a FileRecord and prints them
''' as one console line.
''' </summary>
Module Program
    Sub Main(args As String())
        For Each path In args
            Dim info As New IO.FileInfo(path)
            Dim record As New FileRecord With {.Name = info.Name, .Path = info.FullName, .Size = info.Length, .IsReadOnly = info.IsReadOnly, .ModifiedTicks = info.LastWriteTime.Ticks}
            ' The stored ticks are turned back into a Date and printed in the sortable "s" format.
            Console.WriteLine($"{record.Name} ({record.Path}): {record.Size} bytes, read-only {record.IsReadOnly}, modified {New Date(record.ModifiedTicks):s}")
        Next
    End Sub
End Module
