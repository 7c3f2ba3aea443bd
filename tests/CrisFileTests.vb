' dsCRIS bound to an XML file, and the rules its file binding rests on.
Public Class CrisFileTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own folder under the temp path, named with a fresh GUID, so
    ''' tests that run side by side never share a cris.xml.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "jaldenia-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly file As FileInfo

    ''' <summary>
    ''' Only the folder is created here, not the file, so each test starts with no cris.xml on disk.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(folder)
        file = New FileInfo(Path.Combine(folder, "cris.xml"))
    End Sub

    ''' <summary>
    ''' Deletes the folder recursively, taking cris.xml with it, so any stream a test opens on the
    ''' file must be closed before the test ends.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' One CardInteraction row per argument, in argument order, with FamilyID 100 plus the day and
    ''' PAN "PAN" plus the day: Interactions(20, 11) gives rows for 20 and 11 January 2024 with
    ''' FamilyIDs 120 and 111.
    ''' </summary>
    Private Shared Function Interactions(ParamArray days() As Integer) As dsCRIS
        Dim ds As New dsCRIS()
        For Each day As Integer In days
            ds.CardInteraction.AddCardInteractionRow(100 + day, "PAN" & day, New Date(2024, 1, day), 7, "Clinic", 3, "user", 1)
        Next
        Return ds
    End Function

    Private Shared Function Days(ByVal ds As dsCRIS) As Integer()
        Return ds.CardInteraction.Select(Function(r) r.InteractionDate.Day).ToArray()
    End Function

    <Fact>
    Public Sub RowsWrittenByTwoInstancesComeBackInDateOrder()
        Assert.True(New dsCRIS(file).WriteXml(Interactions(20, 11)))
        Assert.True(New dsCRIS(file).WriteXml(Interactions(5)))

        Dim ds1 As New dsCRIS()
        Assert.NotNull(New dsCRIS(file).ReadXml(ds1))
        ' Rows written as 20 and 11, then as 5 by a second instance, come back as 5, 11, 20, so
        ' the sort covers every row in the file and not just the rows of one call.
        Assert.Equal({5, 11, 20}, Days(ds1))
        Assert.Equal("PAN5", ds1.CardInteraction(0).PAN)
    End Sub

    <Fact>
    Public Sub WriteXmlWithOverWriteWritesTheCallersRowsAloneAndSortsThem()
        Dim bound As New dsCRIS(file)
        bound.WriteXml(Interactions(1))
        Dim ds1 As dsCRIS = Interactions(9, 3)

        ' Passing True drops the file's day-1 row, and the caller's own dataset is reordered in
        ' place, as the check on ds1 shows.
        bound.WriteXml(ds1, True)

        Assert.Equal({3, 9}, Days(ds1))
        Dim back As New dsCRIS()
        bound.ReadXml(back)
        Assert.Equal({3, 9}, Days(back))
    End Sub

    <Fact>
    Public Sub ReadXmlOfAMissingFileReturnsNothingAndLeavesTheDataSet()
        Dim ds1 As dsCRIS = Interactions(4)
        Dim before As dsCRIS = ds1

        Assert.Null(New dsCRIS(file).ReadXml(ds1))

        Assert.Same(before, ds1)
        Assert.Equal({4}, Days(ds1))
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Public Sub ReadXmlMergesIntoOrReplacesTheDataSet(ByVal merge As Boolean)
        Dim bound As New dsCRIS(file)
        bound.WriteXml(Interactions(2))
        Dim ds1 As dsCRIS = Interactions(8)
        Dim before As dsCRIS = ds1

        ' Whichever path is taken, the dataset returned is the one left in ds1. Merging keeps the
        ' same object with its own row first (8, then 2), while replacing puts a new object
        ' holding only the file's row into ds1.
        Dim result As dsCRIS = bound.ReadXml(ds1, merge)

        Assert.Same(result, ds1)
        If merge Then
            Assert.Same(before, ds1)
            Assert.Equal({8, 2}, Days(ds1))
        Else
            Assert.NotSame(before, ds1)
            Assert.Equal({2}, Days(ds1))
        End If
    End Sub

    <Fact>
    Public Sub OverWriteXmlMergesIntoTheFileWithoutSorting()
        Dim bound As New dsCRIS(file)
        bound.WriteXml(Interactions(6))

        ' The file's day-6 row stays ahead of the new day-1 row; a plain WriteXml would have
        ' sorted them to 1, 6.
        Assert.True(bound.OverWriteXML(Interactions(1)))

        Dim back As New dsCRIS()
        bound.ReadXml(back)
        Assert.Equal({6, 1}, Days(back))
    End Sub

    <Fact>
    Public Sub BindingMakesAReadOnlyFileWritable()
        Call New dsCRIS(file).WriteXml(Interactions(1))
        Dim onDisk As New FileInfo(file.FullName)
        onDisk.IsReadOnly = True

        Dim rebound As New dsCRIS(onDisk)

        Assert.False(New FileInfo(file.FullName).IsReadOnly)
    End Sub

    <Fact>
    Public Sub AMissingFolderIsLoggedAndAFailedWriteEndsWithAnErrorEntry()
        ' Every test appends to this one log, which is never cleared, so checks either count
        ' against an earlier snapshot or look for a path unique to this test.
        Dim log As String = Path.Combine(Path.GetTempPath(), "SYRIREXLog.log")
        Dim missing As String = Path.Combine(folder, "absent", "cris.xml")
        Dim LogLines As Func(Of String()) = Function() If(System.IO.File.Exists(log), System.IO.File.ReadAllLines(log), New String() {})
        Dim before As Integer = LogLines().Count(Function(l) l.Contains(vbTab & "Information" & vbTab))

        Dim bound As New dsCRIS(New FileInfo(missing))
        Assert.True(LogLines().Count(Function(l) l.Contains(vbTab & "Information" & vbTab)) > before)

        Assert.False(bound.WriteXml(Interactions(1)))

        Assert.Contains(LogLines(), Function(l) l.Contains(vbTab & "Error" & vbTab) AndAlso l.Contains(missing))
        Assert.False(System.IO.File.Exists(missing))
    End Sub

    <Fact>
    Public Sub AWriteRetriesALockedFileForTwoSecondsThenLogsTheFailure()
        Dim log As String = Path.Combine(Path.GetTempPath(), "SYRIREXLog.log")
        Dim bound As New dsCRIS(file)
        ' FileShare.None holds the file exclusively for the whole Using block, so every retry
        ' inside the write fails and it returns False.
        Using held As New FileStream(file.FullName, FileMode.Create, FileAccess.ReadWrite, FileShare.None)
            Assert.False(bound.WriteXml(Interactions(1), True))
        End Using
        Assert.Contains(System.IO.File.ReadAllLines(log), Function(l) l.Contains(vbTab & "Error" & vbTab) AndAlso l.Contains(file.FullName))

        Dim released As New FileStream(file.FullName, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
        ' Another task frees the second exclusive hold after 300 ms. The write started meanwhile
        ' still succeeds, so it keeps retrying for at least that long.
        Dim release As Task = Task.Delay(300).ContinueWith(Sub(t) released.Dispose())
        Assert.True(bound.WriteXml(Interactions(2), True))
        ' The task is awaited so the stream is disposed before the read and before Dispose deletes
        ' the folder.
        release.Wait()
        Dim back As New dsCRIS()
        bound.ReadXml(back)
        Assert.Equal({2}, Days(back))
    End Sub

End Class
