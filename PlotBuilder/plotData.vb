Partial Public Class plotData

    ''' <summary>
    ''' Builds the dataset's seven tables and registers them in Tables, so Tables(0) is Plot,
    ''' Tables(1) SubPlots, Tables(2) Chapters, Tables(3) Characters, Tables(4) Notes, Tables(5)
    ''' Manuscript and Tables(6) PlotSettings. Reordering the Add calls shifts those indexes.
    ''' DebuggerNonUserCode makes a debugger running with Just My Code step over this and the other
    ''' marked members.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        ' DataSetName is the root element name of the XML that WriteXml writes and GetXml returns,
        ' so renaming it changes the outer tag of that XML.
        Me.DataSetName = "plotData"
        ' Each typed field is assigned before its table is added, so the field and Tables("Plot")
        ' are the same object. Tables.Add throws DuplicateNameException if a table with that name
        ' is already present; the seven names here all differ. No DataRelation or constraint is
        ' declared between them, so nothing in the dataset ties a row in one table to rows in
        ' another.
        Me.tablePlot = New PlotDataTable()
        MyBase.Tables.Add(Me.tablePlot)
        Me.tableSubPlots = New SubPlotsDataTable()
        MyBase.Tables.Add(Me.tableSubPlots)
        Me.tableChapters = New ChaptersDataTable()
        MyBase.Tables.Add(Me.tableChapters)
        Me.tableCharacters = New CharactersDataTable()
        MyBase.Tables.Add(Me.tableCharacters)
        Me.tableNotes = New NotesDataTable()
        MyBase.Tables.Add(Me.tableNotes)
        Me.tableManuscript = New ManuscriptDataTable()
        MyBase.Tables.Add(Me.tableManuscript)
        Me.tablePlotSettings = New PlotSettingsDataTable()
        MyBase.Tables.Add(Me.tablePlotSettings)
    End Sub

    Partial Public Class PlotDataTable

        ''' <summary>
        ''' TableName is both the key for Tables("Plot") and the element name each row gets in the
        ''' dataset's XML. Columns.Add(name, type) returns the new DataColumn, which the typed field
        ''' keeps. Ordinals follow the call order: ID at 0, Title 1, Premise 2, Act1 to Act3 at 3 to
        ''' 5, MainChars 6, Theme 7, Backstory 8, then the generic columns at 9 to 16, 17 columns in
        ''' all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Plot"
            ' No column gets a DefaultValue or AllowDBNull = False here, so a field left unset on
            ' a new row reads back as DBNull.Value rather than 0, an empty string or False, and
            ' code must test for DBNull before casting.
            Me.columnIDColumn = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnTitleColumn = MyBase.Columns.Add("Title", GetType(String))
            Me.columnPremiseColumn = MyBase.Columns.Add("Premise", GetType(String))
            Me.columnAct1Column = MyBase.Columns.Add("Act1", GetType(String))
            Me.columnAct2Column = MyBase.Columns.Add("Act2", GetType(String))
            Me.columnAct3Column = MyBase.Columns.Add("Act3", GetType(String))
            Me.columnMainCharsColumn = MyBase.Columns.Add("MainChars", GetType(String))
            Me.columnThemeColumn = MyBase.Columns.Add("Theme", GetType(String))
            Me.columnBackstoryColumn = MyBase.Columns.Add("Backstory", GetType(String))
            ' All seven tables carry these same eight generic columns with the same names and
            ' types, so code that reaches them by name works on any of the tables.
            Me.columnGenericString1Column = MyBase.Columns.Add("GenericString1", GetType(String))
            Me.columnGenericString2Column = MyBase.Columns.Add("GenericString2", GetType(String))
            Me.columnGenericString3Column = MyBase.Columns.Add("GenericString3", GetType(String))
            Me.columnGenericString4Column = MyBase.Columns.Add("GenericString4", GetType(String))
            ' GenericInt1 and GenericInt2 are Integer, so assigning a value outside the Int32
            ' range, such as a Long of 3000000000, fails with an exception instead of being
            ' stored.
            Me.columnGenericInt1Column = MyBase.Columns.Add("GenericInt1", GetType(Integer))
            Me.columnGenericInt2Column = MyBase.Columns.Add("GenericInt2", GetType(Integer))
            Me.columnGenericBool1Column = MyBase.Columns.Add("GenericBool1", GetType(Boolean))
            Me.columnGenericBool2Column = MyBase.Columns.Add("GenericBool2", GetType(Boolean))
            ' With the default AutoIncrementSeed of 0 and AutoIncrementStep of 1, rows added
            ' without an ID get 0, 1, 2 and so on. A row added with an explicit larger ID moves
            ' the counter past it, so after rows with IDs 0 to 4 are loaded the next new row gets
            ' 5. ID is not made a primary key or unique here, so two rows can still share an ID
            ' that is set by hand.
            Me.columnIDColumn.AutoIncrement = True
        End Sub

        ''' <summary>
        ''' Yields each DataRow in Rows, typed only as Object, in the order the rows were added.
        ''' Rows deleted since the last AcceptChanges stay in Rows with RowState Deleted, and
        ''' reading their fields throws DeletedRowInaccessibleException, so a For Each over the
        ''' table has to check RowState first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Calls the base first, so handlers of the standard RowChanging event run before
        ''' PlotRowChanging handlers. The typed event carries only e.Action, such as Add for a row
        ''' being added or Change for an edit, and not e.Row, so its handlers learn what kind of
        ''' change is happening but not which row. An exception from either handler propagates to
        ''' the code that changed the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlotRowChanging(Me, New PlotRowChangeEvent(e.Action))
        End Sub

        ''' <summary>
        ''' Runs after the change is stored, base RowChanged handlers first and PlotRowChanged
        ''' handlers second. AcceptChanges raises this with Action Commit and RejectChanges with
        ''' Rollback, so a handler that should react only to edits has to filter on the action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlotRowChanged(Me, New PlotRowChangeEvent(e.Action))
        End Sub

        ''' <summary>
        ''' Raised from row.Delete with Action Delete while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlotRowDeleting(Me, New PlotRowChangeEvent(e.Action))
        End Sub

        ''' <summary>
        ''' Raised once the delete has taken effect: a row that was Added and never accepted leaves
        ''' Rows at once and becomes Detached, while an accepted row stays in Rows as Deleted until
        ''' AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlotRowDeleted(Me, New PlotRowChangeEvent(e.Action))
        End Sub

    End Class

    Partial Public Class PlotRowChangeEvent

        ''' <summary>
        ''' Keeps only the action in eventAction; nothing passed here identifies the row, which is
        ''' why the typed events cannot tell handlers which row changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventAction = action
        End Sub

    End Class

    Partial Public Class SubPlotsDataTable

        ''' <summary>
        ''' Builds 24 columns: ID 0, Summary 1, locX and locY at 2 and 3, Advancement 4, Events 5,
        ''' width and height at 6 and 7, background and foreground at 8 and 9, Misc 10, nodeIndex
        ''' through isChildNode at 11 to 15 and the generic columns at 16 to 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "SubPlots"
            Me.columnIDColumn = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnSummaryColumn = MyBase.Columns.Add("Summary", GetType(String))
            ' locX, locY, width and height are Integer columns, so any fractional value is lost on
            ' assignment.
            Me.columnlocXColumn = MyBase.Columns.Add("locX", GetType(Integer))
            Me.columnlocYColumn = MyBase.Columns.Add("locY", GetType(Integer))
            Me.columnAdvancementColumn = MyBase.Columns.Add("Advancement", GetType(String))
            Me.columnEventsColumn = MyBase.Columns.Add("Events", GetType(String))
            Me.columnwidthColumn = MyBase.Columns.Add("width", GetType(Integer))
            Me.columnheightColumn = MyBase.Columns.Add("height", GetType(Integer))
            Me.columnbackgroundColumn = MyBase.Columns.Add("background", GetType(Integer))
            Me.columnforegroundColumn = MyBase.Columns.Add("foreground", GetType(Integer))
            Me.columnMiscColumn = MyBase.Columns.Add("Misc", GetType(String))
            ' nodeIndex, isFolder, parentIndex, isExpanded and isChildNode appear with the same
            ' names and types in SubPlots, Chapters, Characters and Notes, so one routine can read
            ' or write them by name on any of those four tables.
            Me.columnnodeIndexColumn = MyBase.Columns.Add("nodeIndex", GetType(Integer))
            Me.columnisFolderColumn = MyBase.Columns.Add("isFolder", GetType(Boolean))
            Me.columnparentIndexColumn = MyBase.Columns.Add("parentIndex", GetType(Integer))
            Me.columnisExpandedColumn = MyBase.Columns.Add("isExpanded", GetType(Boolean))
            Me.columnisChildNodeColumn = MyBase.Columns.Add("isChildNode", GetType(Boolean))
            Me.columnGenericString1Column = MyBase.Columns.Add("GenericString1", GetType(String))
            Me.columnGenericString2Column = MyBase.Columns.Add("GenericString2", GetType(String))
            Me.columnGenericString3Column = MyBase.Columns.Add("GenericString3", GetType(String))
            Me.columnGenericString4Column = MyBase.Columns.Add("GenericString4", GetType(String))
            Me.columnGenericInt1Column = MyBase.Columns.Add("GenericInt1", GetType(Integer))
            Me.columnGenericInt2Column = MyBase.Columns.Add("GenericInt2", GetType(Integer))
            Me.columnGenericBool1Column = MyBase.Columns.Add("GenericBool1", GetType(Boolean))
            Me.columnGenericBool2Column = MyBase.Columns.Add("GenericBool2", GetType(Boolean))
            ' Each table's ID column keeps its own counter, so a SubPlots row and a Chapters row
            ' can both have ID 0; an ID is only unique within its table.
            Me.columnIDColumn.AutoIncrement = True
        End Sub

        ''' <summary>
        ''' For Each over this table yields Object items, so each must be cast to DataRow or the
        ''' typed row before its columns are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call is what raises the table's standard RowChanging event; without it only
            ' the typed SubPlotsRowChanging event would fire.
            MyBase.OnRowChanging(e)
            RaiseEvent SubPlotsRowChanging(Me, New SubPlotsRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SubPlotsRowChanged(Me, New SubPlotsRowChangeEvent(e.Action))
        End Sub

        ''' <summary>
        ''' As for Plot, the standard RowDeleting handlers run first, then SubPlotsRowDeleting with
        ''' Action Delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SubPlotsRowDeleting(Me, New SubPlotsRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SubPlotsRowDeleted(Me, New SubPlotsRowChangeEvent(e.Action))
        End Sub

    End Class

    Partial Public Class SubPlotsRowChangeEvent

        ''' <summary>
        ''' Stores only the action, as the Plot event constructor does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventAction = action
        End Sub

    End Class

    Partial Public Class ChaptersDataTable

        ''' <summary>
        ''' Builds 23 columns: ID 0, Title 1, locX and locY at 2 and 3, Content 4, ShortDescription
        ''' 5, hasToolTip 6, nodeIndex through isChildNode at 7 to 11, the generic columns at 12 to
        ''' 19, then chapterNumber, chapterName and chapterPart at 20 to 22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Chapters"
            Me.columnIDColumn = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnTitleColumn = MyBase.Columns.Add("Title", GetType(String))
            Me.columnlocXColumn = MyBase.Columns.Add("locX", GetType(Integer))
            Me.columnlocYColumn = MyBase.Columns.Add("locY", GetType(Integer))
            Me.columnContentColumn = MyBase.Columns.Add("Content", GetType(String))
            Me.columnShortDescriptionColumn = MyBase.Columns.Add("ShortDescription", GetType(String))
            Me.columnhasToolTipColumn = MyBase.Columns.Add("hasToolTip", GetType(Boolean))
            Me.columnnodeIndexColumn = MyBase.Columns.Add("nodeIndex", GetType(Integer))
            Me.columnisFolderColumn = MyBase.Columns.Add("isFolder", GetType(Boolean))
            Me.columnparentIndexColumn = MyBase.Columns.Add("parentIndex", GetType(Integer))
            Me.columnisExpandedColumn = MyBase.Columns.Add("isExpanded", GetType(Boolean))
            Me.columnisChildNodeColumn = MyBase.Columns.Add("isChildNode", GetType(Boolean))
            Me.columnGenericString1Column = MyBase.Columns.Add("GenericString1", GetType(String))
            Me.columnGenericString2Column = MyBase.Columns.Add("GenericString2", GetType(String))
            Me.columnGenericString3Column = MyBase.Columns.Add("GenericString3", GetType(String))
            Me.columnGenericString4Column = MyBase.Columns.Add("GenericString4", GetType(String))
            Me.columnGenericInt1Column = MyBase.Columns.Add("GenericInt1", GetType(Integer))
            Me.columnGenericInt2Column = MyBase.Columns.Add("GenericInt2", GetType(Integer))
            Me.columnGenericBool1Column = MyBase.Columns.Add("GenericBool1", GetType(Boolean))
            Me.columnGenericBool2Column = MyBase.Columns.Add("GenericBool2", GetType(Boolean))
            ' chapterNumber is a String, so sorting by it in a DataView or in Select compares text
            ' and puts "10" before "2". Adding a column ahead of these three would shift their
            ' ordinals.
            Me.columnchapterNumberColumn = MyBase.Columns.Add("chapterNumber", GetType(String))
            Me.columnchapterNameColumn = MyBase.Columns.Add("chapterName", GetType(String))
            Me.columnchapterPartColumn = MyBase.Columns.Add("chapterPart", GetType(String))
            Me.columnIDColumn.AutoIncrement = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Chapters row events follow the same order as Plot: base event first, then the typed one
        ''' with only the action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ChaptersRowChanging(Me, New ChaptersRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ChaptersRowChanged(Me, New ChaptersRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ChaptersRowDeleting(Me, New ChaptersRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ChaptersRowDeleted(Me, New ChaptersRowChangeEvent(e.Action))
        End Sub

    End Class

    Partial Public Class ChaptersRowChangeEvent

        ''' <summary>
        ''' Stores only the action for the Chapters events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventAction = action
        End Sub

    End Class

    Partial Public Class CharactersDataTable

        ''' <summary>
        ''' Builds 21 columns: ID 0, Name 1, Description 2, Personality 3, Motivation 4, Backstory
        ''' 5, Arc 6, Misc 7, nodeIndex through isChildNode at 8 to 12 and the generic columns at 13
        ''' to 20. This Backstory is a separate column from the one in Plot, and nothing here links
        ''' the two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Characters"
            Me.columnIDColumn = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnNameColumn = MyBase.Columns.Add("Name", GetType(String))
            Me.columnDescriptionColumn = MyBase.Columns.Add("Description", GetType(String))
            Me.columnPersonalityColumn = MyBase.Columns.Add("Personality", GetType(String))
            Me.columnMotivationColumn = MyBase.Columns.Add("Motivation", GetType(String))
            Me.columnBackstoryColumn = MyBase.Columns.Add("Backstory", GetType(String))
            Me.columnArcColumn = MyBase.Columns.Add("Arc", GetType(String))
            Me.columnMiscColumn = MyBase.Columns.Add("Misc", GetType(String))
            Me.columnnodeIndexColumn = MyBase.Columns.Add("nodeIndex", GetType(Integer))
            Me.columnisFolderColumn = MyBase.Columns.Add("isFolder", GetType(Boolean))
            Me.columnparentIndexColumn = MyBase.Columns.Add("parentIndex", GetType(Integer))
            Me.columnisExpandedColumn = MyBase.Columns.Add("isExpanded", GetType(Boolean))
            Me.columnisChildNodeColumn = MyBase.Columns.Add("isChildNode", GetType(Boolean))
            Me.columnGenericString1Column = MyBase.Columns.Add("GenericString1", GetType(String))
            Me.columnGenericString2Column = MyBase.Columns.Add("GenericString2", GetType(String))
            Me.columnGenericString3Column = MyBase.Columns.Add("GenericString3", GetType(String))
            Me.columnGenericString4Column = MyBase.Columns.Add("GenericString4", GetType(String))
            Me.columnGenericInt1Column = MyBase.Columns.Add("GenericInt1", GetType(Integer))
            Me.columnGenericInt2Column = MyBase.Columns.Add("GenericInt2", GetType(Integer))
            Me.columnGenericBool1Column = MyBase.Columns.Add("GenericBool1", GetType(Boolean))
            Me.columnGenericBool2Column = MyBase.Columns.Add("GenericBool2", GetType(Boolean))
            Me.columnIDColumn.AutoIncrement = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Characters row events run the base handlers before the typed ones, as in the other
        ''' tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CharactersRowChanging(Me, New CharactersRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CharactersRowChanged(Me, New CharactersRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CharactersRowDeleting(Me, New CharactersRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CharactersRowDeleted(Me, New CharactersRowChangeEvent(e.Action))
        End Sub

    End Class

    Partial Public Class CharactersRowChangeEvent

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventAction = action
        End Sub

    End Class

    Partial Public Class NotesDataTable

        ''' <summary>
        ''' Builds 16 columns: ID 0, Summary 1, Description 2, nodeIndex through isChildNode at 3 to
        ''' 7 and the generic columns at 8 to 15. Notes has no location or size columns, unlike
        ''' SubPlots and Chapters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Notes"
            Me.columnIDColumn = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnSummaryColumn = MyBase.Columns.Add("Summary", GetType(String))
            Me.columnDescriptionColumn = MyBase.Columns.Add("Description", GetType(String))
            Me.columnnodeIndexColumn = MyBase.Columns.Add("nodeIndex", GetType(Integer))
            Me.columnisFolderColumn = MyBase.Columns.Add("isFolder", GetType(Boolean))
            Me.columnparentIndexColumn = MyBase.Columns.Add("parentIndex", GetType(Integer))
            Me.columnisExpandedColumn = MyBase.Columns.Add("isExpanded", GetType(Boolean))
            Me.columnisChildNodeColumn = MyBase.Columns.Add("isChildNode", GetType(Boolean))
            Me.columnGenericString1Column = MyBase.Columns.Add("GenericString1", GetType(String))
            Me.columnGenericString2Column = MyBase.Columns.Add("GenericString2", GetType(String))
            Me.columnGenericString3Column = MyBase.Columns.Add("GenericString3", GetType(String))
            Me.columnGenericString4Column = MyBase.Columns.Add("GenericString4", GetType(String))
            Me.columnGenericInt1Column = MyBase.Columns.Add("GenericInt1", GetType(Integer))
            Me.columnGenericInt2Column = MyBase.Columns.Add("GenericInt2", GetType(Integer))
            Me.columnGenericBool1Column = MyBase.Columns.Add("GenericBool1", GetType(Boolean))
            Me.columnGenericBool2Column = MyBase.Columns.Add("GenericBool2", GetType(Boolean))
            Me.columnIDColumn.AutoIncrement = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Notes row events follow the same base-first order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NotesRowChanging(Me, New NotesRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NotesRowChanged(Me, New NotesRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NotesRowDeleting(Me, New NotesRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NotesRowDeleted(Me, New NotesRowChangeEvent(e.Action))
        End Sub

    End Class

    Partial Public Class NotesRowChangeEvent

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventAction = action
        End Sub

    End Class

    Partial Public Class ManuscriptDataTable

        ''' <summary>
        ''' Builds 16 columns: ID 0, Text 1, Title 2, Format 3, the generic columns at 4 to 11, then
        ''' LastPositionText and LastPositionTitle at 12 and 13 and NovelLastName and NovelKeywords
        ''' at 14 and 15. Manuscript has none of the node columns that SubPlots, Chapters,
        ''' Characters and Notes share.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Manuscript"
            Me.columnIDColumn = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnTextColumn = MyBase.Columns.Add("Text", GetType(String))
            Me.columnTitleColumn = MyBase.Columns.Add("Title", GetType(String))
            Me.columnFormatColumn = MyBase.Columns.Add("Format", GetType(String))
            Me.columnGenericString1Column = MyBase.Columns.Add("GenericString1", GetType(String))
            Me.columnGenericString2Column = MyBase.Columns.Add("GenericString2", GetType(String))
            Me.columnGenericString3Column = MyBase.Columns.Add("GenericString3", GetType(String))
            Me.columnGenericString4Column = MyBase.Columns.Add("GenericString4", GetType(String))
            Me.columnGenericInt1Column = MyBase.Columns.Add("GenericInt1", GetType(Integer))
            Me.columnGenericInt2Column = MyBase.Columns.Add("GenericInt2", GetType(Integer))
            Me.columnGenericBool1Column = MyBase.Columns.Add("GenericBool1", GetType(Boolean))
            Me.columnGenericBool2Column = MyBase.Columns.Add("GenericBool2", GetType(Boolean))
            ' LastPositionText and LastPositionTitle are Integer columns and, like the rest, are
            ' DBNull until set, so a reader must handle DBNull before using them as numbers.
            Me.columnLastPositionTextColumn = MyBase.Columns.Add("LastPositionText", GetType(Integer))
            Me.columnLastPositionTitleColumn = MyBase.Columns.Add("LastPositionTitle", GetType(Integer))
            Me.columnNovelLastNameColumn = MyBase.Columns.Add("NovelLastName", GetType(String))
            Me.columnNovelKeywordsColumn = MyBase.Columns.Add("NovelKeywords", GetType(String))
            Me.columnIDColumn.AutoIncrement = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Manuscript row events follow the same base-first order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ManuscriptRowChanging(Me, New ManuscriptRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ManuscriptRowChanged(Me, New ManuscriptRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ManuscriptRowDeleting(Me, New ManuscriptRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ManuscriptRowDeleted(Me, New ManuscriptRowChangeEvent(e.Action))
        End Sub

    End Class

    Partial Public Class ManuscriptRowChangeEvent

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventAction = action
        End Sub

    End Class

    Partial Public Class PlotSettingsDataTable

        ''' <summary>
        ''' Builds 12 columns: ID 0, plotHeight 1, plotWidth 2, the generic columns at 3 to 10 and
        ''' backupRan at 11. Nothing here limits the table to one row; each Rows.Add appends another
        ''' row with the next ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "PlotSettings"
            Me.columnIDColumn = MyBase.Columns.Add("ID", GetType(Integer))
            Me.columnplotHeightColumn = MyBase.Columns.Add("plotHeight", GetType(Integer))
            Me.columnplotWidthColumn = MyBase.Columns.Add("plotWidth", GetType(Integer))
            Me.columnGenericString1Column = MyBase.Columns.Add("GenericString1", GetType(String))
            Me.columnGenericString2Column = MyBase.Columns.Add("GenericString2", GetType(String))
            Me.columnGenericString3Column = MyBase.Columns.Add("GenericString3", GetType(String))
            Me.columnGenericString4Column = MyBase.Columns.Add("GenericString4", GetType(String))
            Me.columnGenericInt1Column = MyBase.Columns.Add("GenericInt1", GetType(Integer))
            Me.columnGenericInt2Column = MyBase.Columns.Add("GenericInt2", GetType(Integer))
            Me.columnGenericBool1Column = MyBase.Columns.Add("GenericBool1", GetType(Boolean))
            Me.columnGenericBool2Column = MyBase.Columns.Add("GenericBool2", GetType(Boolean))
            ' backupRan starts as DBNull rather than False on a new row, so a test on it has to
            ' treat DBNull apart from False.
            Me.columnbackupRanColumn = MyBase.Columns.Add("backupRan", GetType(Boolean))
            Me.columnIDColumn.AutoIncrement = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' PlotSettings row events follow the same base-first order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlotSettingsRowChanging(Me, New PlotSettingsRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlotSettingsRowChanged(Me, New PlotSettingsRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlotSettingsRowDeleting(Me, New PlotSettingsRowChangeEvent(e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlotSettingsRowDeleted(Me, New PlotSettingsRowChangeEvent(e.Action))
        End Sub

    End Class

    Partial Public Class PlotSettingsRowChangeEvent

        ''' <summary>
        ''' Stores only the action, like the other six event constructors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventAction = action
        End Sub

    End Class

End Class
