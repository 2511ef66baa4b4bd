' Ends a run with the status and options named on the command line, and reports it as a caller would:
'   dotnet run --project example -- SyncSucceeded SyncCopySubDirectories SyncLog
Module Program
    Event SyncEnded As EventHandler(Of SynchroResults)

    Sub Main(args As String())
        AddHandler SyncEnded, AddressOf OnSyncEnded
        Dim Options As SyncOptions = SyncOptions.SyncDefault
        For Each Name In args.Skip(1)
            Options = Options Or [Enum].Parse(Of SyncOptions)(Name)
        Next
        RaiseEvent SyncEnded(Nothing, New SynchroResults([Enum].Parse(Of SyncStatus)(args(0)), Options))
    End Sub

    Sub OnSyncEnded(sender As Object, e As SynchroResults)
        For Each [Option] In [Enum].GetValues(Of SyncOptions)()
            If (e.Options And [Option]) <> 0 Then Console.WriteLine([Option].ToString() & " is set")
        Next
        Dim Ended = SyncStatus.SyncSucceeded Or SyncStatus.SyncNothingToDo Or SyncStatus.SyncFailed Or SyncStatus.SyncCancelled
        Console.WriteLine(e.Status.ToString() & If((e.Status And Ended) <> 0, " has ended the run", " has not ended the run"))
    End Sub
End Module
