Imports System.Data
Imports System.IO
Imports PlotBuilder

Public Class PlotDataTests

    ''' <summary>
    ''' Listed in the order in which plotData is expected to hold its tables; the first test
    ''' compares this order exactly, and both event tests walk it.
    ''' </summary>
    Private Shared ReadOnly TableNames As String() = {"Plot", "SubPlots", "Chapters", "Characters", "Notes", "Manuscript", "PlotSettings"}

    <Fact>
    Public Sub NewPlotDataHoldsItsTablesAndTypedColumns()
        Dim pd As New plotData()
        Assert.Equal("plotData", pd.DataSetName)
        Assert.Equal(TableNames, pd.Tables.Cast(Of DataTable)().Select(Function(t) t.TableName).ToArray())
        For Each name In TableNames
            ' CallByName reads the typed table property named after each table, so a table with no
            ' property of its own name throws here.
            Dim table As DataTable = CallByName(pd, name, CallType.Get)
            Assert.Same(pd.Tables(name), table)
            ' Each typed property ending in "Column" must return a real column: the six-letter
            ' suffix is cut off, so locXColumn must be the same object as Columns("locX").
            For Each prop In table.GetType().GetProperties().Where(Function(p) p.Name.EndsWith("Column"))
                Dim column As DataColumn = prop.GetValue(table)
                Assert.NotNull(column)
                Assert.Same(table.Columns(prop.Name.Substring(0, prop.Name.Length - 6)), column)
            Next
            ' Every table is expected to carry an auto-incrementing ID column.
            Assert.True(table.Columns("ID").AutoIncrement)
        Next
        ' These column types matter later, because the round-trip test compares boxed values that
        ' only match when read back as Integer or Boolean.
        Assert.Equal(GetType(Integer), pd.Chapters.locXColumn.DataType)
        Assert.Equal(GetType(Boolean), pd.Chapters.isFolderColumn.DataType)
        Assert.Equal(GetType(String), pd.Chapters.chapterNumberColumn.DataType)
        Assert.Equal(GetType(Integer), pd.SubPlots.backgroundColumn.DataType)
        Assert.Equal(GetType(Integer), pd.Manuscript.LastPositionTitleColumn.DataType)
        Assert.Equal(GetType(Boolean), pd.PlotSettings.backupRanColumn.DataType)
        Assert.Equal(GetType(Integer), pd.PlotSettings.plotWidthColumn.DataType)
    End Sub

    <Fact>
    Public Sub ChapterRowEventsTellTheirActionAndCountFollows()
        Dim pd As New plotData()
        Dim seen As New List(Of String)
        ' The handlers record the event and its DataRowAction in arrival order, so the final
        ' assertion checks both which events fire and their sequence.
        AddHandler pd.Chapters.ChaptersRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString())
        AddHandler pd.Chapters.ChaptersRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString())
        AddHandler pd.Chapters.ChaptersRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString())
        AddHandler pd.Chapters.ChaptersRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())

        Dim row = pd.Chapters.NewRow()
        row("Title") = "Opening"
        pd.Chapters.Rows.Add(row)
        Assert.Equal(1, pd.Chapters.Count)
        ' Editing a row that is already attached, outside BeginEdit, raises Changing and Changed
        ' with the Change action.
        row("Title") = "Opening scene"
        ' A row that was added but never accepted is removed outright by Delete, so Count drops
        ' back to zero.
        row.Delete()
        Assert.Equal(0, pd.Chapters.Count)
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen.ToArray())
    End Sub

    <Fact>
    Public Sub EveryTableRaisesItsOwnRowEvents()
        Dim pd As New plotData()
        For Each name In TableNames
            Dim table As DataTable = pd.Tables(name)
            Dim seen As New List(Of String)
            For Each suffix In {"Changing", "Changed", "Deleting", "Deleted"}
                ' The event is found by name, for example NotesRowChanging for Notes; if it is
                ' missing, GetEvent returns Nothing and the next line fails.
                Dim ev = table.GetType().GetEvent(name & "Row" & suffix)
                Dim recorder As New EventRecorder(suffix, seen)
                ' Each event gets its own recorder, so every entry shows which of the four events
                ' fired.
                ev.AddEventHandler(table, [Delegate].CreateDelegate(ev.EventHandlerType, recorder, GetType(EventRecorder).GetMethod("Record")))
            Next
            ' A blank NewRow must be accepted by every table, so no column may demand a value on
            ' add; without an edit, no Change events are expected.
            table.Rows.Add(table.NewRow())
            table.Rows(0).Delete()
            Assert.Equal({"Changing Add", "Changed Add", "Deleting Delete", "Deleted Delete"}, seen.ToArray())
        Next
    End Sub

    ''' <summary>
    ''' Turns any typed row event into one string; because the args type differs per table, Action
    ''' is read late-bound through CallByName.
    ''' </summary>
    Private Class EventRecorder
        Private ReadOnly suffix As String
        Private ReadOnly seen As List(Of String)

        Public Sub New(suffix As String, seen As List(Of String))
            Me.suffix = suffix
            Me.seen = seen
        End Sub

        Public Sub Record(sender As Object, e As EventArgs)
            seen.Add(suffix & " " & CallByName(e, "Action", CallType.Get).ToString())
        End Sub
    End Class

    <Fact>
    Public Sub WrittenPlotReadsBackWithValuesAndTypes()
        Dim pd As New plotData()
        ' Rows.Add with values fills columns by position: Nothing lets ID take its auto-increment,
        ' then Title and Premise follow.
        pd.Plot.Rows.Add(Nothing, "The Long Road", "A journey home")
        Dim chapter = pd.Chapters.NewRow()
        chapter("Title") = "Chapter One"
        chapter("locX") = 120
        chapter("isFolder") = True
        pd.Chapters.Rows.Add(chapter)
        Dim subplot = pd.SubPlots.NewRow()
        subplot("Summary") = "The rival"
        subplot("background") = Color.SteelBlue.ToArgb()
        pd.SubPlots.Rows.Add(subplot)
        ' By position again: 800 goes to the second column and 600 to the third, which the check
        ' below expects to be plotWidth.
        pd.PlotSettings.Rows.Add(Nothing, 800, 600)

        Dim stream As New MemoryStream()
        pd.WriteXml(stream)
        ' Without rewinding, ReadXml would start at the end of what was just written.
        stream.Position = 0
        Dim back As New plotData()
        ' Reading into a fresh plotData applies its typed schema, so locX comes back as an Integer
        ' and isFolder as a Boolean rather than as text.
        back.ReadXml(stream)

        Assert.Equal("The Long Road", back.Plot.Rows(0)("Title"))
        Assert.Equal("A journey home", back.Plot.Rows(0)("Premise"))
        Assert.Equal(1, back.Chapters.Count)
        Assert.Equal(120, back.Chapters.Rows(0)("locX"))
        Assert.Equal(True, back.Chapters.Rows(0)("isFolder"))
        Assert.Equal("Chapter One", back.Chapters.Rows(0)("Title"))
        Assert.Equal(Color.SteelBlue.ToArgb(), back.SubPlots.Rows(0)("background"))
        Assert.Equal(600, back.PlotSettings.Rows(0)("plotWidth"))
        ' The settings row's generated ID is expected to be zero and to survive the round trip.
        Assert.Equal(0, back.PlotSettings.Rows(0)("ID"))
    End Sub

End Class
