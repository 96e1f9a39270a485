Imports System.Reflection

Friend Module Helpers
    ''' <summary>Points the WMI stand-in at a new, empty data folder.</summary>
    Public Sub NewWmiData()
        Environment.SetEnvironmentVariable("WMI_DATA_DIR", Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()))
    End Sub

    ''' <summary>Writes a server's queues, each given as "name,count".</summary>
    Public Sub Server(ByVal name As String, ByVal ParamArray queues As String())
        Dim folder As String = Path.Combine(Environment.GetEnvironmentVariable("WMI_DATA_DIR"), name)
        Directory.CreateDirectory(folder)
        File.WriteAllLines(Path.Combine(folder, "ExchangeQueue.csv"), {"QueueName,NumberOfMessages"}.Concat(queues))
    End Sub

    ''' <summary>Raises Timer1's Tick, as the running timer does.</summary>
    Public Sub Tick(ByVal form As Form1)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Timer1, {EventArgs.Empty})
    End Sub

    Public Function Rows(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(item) item.ToString()).ToArray()
    End Function
End Module
