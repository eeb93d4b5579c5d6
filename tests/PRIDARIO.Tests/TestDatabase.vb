<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Gives each test its own copy of the shipped edb.sdf, as the "DataDirectory".</summary>
Module TestDatabase
    Function FreshCopy() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "pridario-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "edb.sdf"), Path.Combine(folder, "edb.sdf"))
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Return folder
    End Function
End Module
