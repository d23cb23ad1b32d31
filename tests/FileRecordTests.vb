''' <summary>
''' Checks that a FileRecord filled from a three-byte temporary file keeps its name, size and last
''' write time.
''' </summary>
Public Class FileRecordTests
    <Fact>
    Public Sub HoldsAFilesDetails()
        Dim path = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, "abc")
        Dim info As New IO.FileInfo(path)
        Dim record As New FileRecord With {.Name = info.Name, .Size = info.Length, .ModifiedTicks = info.LastWriteTime.Ticks}
        Assert.Equal(info.Name, record.Name)
        Assert.Equal(3L, record.Size)
        ' A Date rebuilt from the stored ticks must equal the original write time exactly.
        Assert.Equal(info.LastWriteTime, New Date(record.ModifiedTicks))
        IO.File.Delete(path)
    End Sub
End Class
