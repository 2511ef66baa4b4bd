Imports System.Reflection
Imports Xunit

''' <summary>
''' Checks that both sync enums behave as bit flags and that every resource message has text.
''' </summary>
Public Class SynchroTests

    <Fact>
    Public Sub OneAndMaskFindsTheStatesThatEndARun()
        Dim States = [Enum].GetValues(Of SyncStatus)()
        Dim Ended = SyncStatus.SyncSucceeded Or SyncStatus.SyncNothingToDo Or SyncStatus.SyncFailed Or SyncStatus.SyncCancelled
        ' Assert.Equal compares order, and GetValues sorts by value, so these four must be the
        ' only members sharing a bit with the mask and must ascend in this order.
        Assert.Equal({SyncStatus.SyncSucceeded, SyncStatus.SyncNothingToDo, SyncStatus.SyncFailed, SyncStatus.SyncCancelled},
                     States.Where(Function(s) (s And Ended) <> 0))
        ' No member shares a bit with SyncStopped, not even SyncStopped itself, so its value must
        ' be zero.
        Assert.Empty(States.Where(Function(s) (s And SyncStatus.SyncStopped) <> 0))
        Assert.Equal({SyncStatus.SyncStopped}, States.Where(Function(s) s = SyncStatus.SyncStopped))
    End Sub

    <Fact>
    Public Sub OptionsCombinedWithOrAreFoundWithAnd()
        Dim Members = [Enum].GetValues(Of SyncOptions)().Where(Function(o) o <> SyncOptions.SyncDefault).ToArray()
        For Each Member In Members
            ' Each member matching only itself under And means the members use disjoint bits.
            Assert.Equal({Member}, Members.Where(Function(o) (o And Member) <> 0))
        Next
        Dim Chosen = {SyncOptions.SyncCopySubDirectories, SyncOptions.SyncLog, SyncOptions.SyncCopySamba}
        Dim Combined = Chosen.Aggregate(Function(All, o) All Or o)
        ' ANDing the combined value with each member picks out exactly the chosen three, which
        ' must be listed in value order.
        Assert.Equal(Chosen, Members.Where(Function(o) (Combined And o) <> 0))
        Assert.Empty(Members.Where(Function(o) (o And SyncOptions.SyncDefault) <> 0))
    End Sub

    <Fact>
    Public Sub EveryMessageStringHasText()
        ' Resource strings are found as static non-public String properties, so adding or removing
        ' one changes the count checked below.
        Dim Strings = GetType(Global.Synchro.My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(String)).ToArray()
        Assert.Equal(39, Strings.Length)
        Assert.Equal("Source", Global.Synchro.My.Resources.strSource)
        For Each [Property] In Strings
            Assert.False(String.IsNullOrEmpty(CStr([Property].GetValue(Nothing))), [Property].Name)
        Next
    End Sub
End Class
