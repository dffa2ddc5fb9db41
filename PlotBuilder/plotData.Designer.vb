'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("plotData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class plotData
    Inherits Global.System.Data.DataSet
    
    Private tableChapters As ChaptersDataTable
    
    Private tableCharacters As CharactersDataTable
    
    Private tableNotes As NotesDataTable
    
    Private tableManuscript As ManuscriptDataTable
    
    Private tablePlot As PlotDataTable

    Private tableSubPlots As SubPlotsDataTable

    Private tablePlotSettings As PlotSettingsDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Plot() As PlotDataTable
        Get
            Return Me.tablePlot
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property SubPlots() As SubPlotsDataTable
        Get
            Return Me.tableSubPlots
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Chapters() As ChaptersDataTable
        Get
            Return Me.tableChapters
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Characters() As CharactersDataTable
        Get
            Return Me.tableCharacters
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Notes() As NotesDataTable
        Get
            Return Me.tableNotes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Manuscript() As ManuscriptDataTable
        Get
            Return Me.tableManuscript
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property PlotSettings() As PlotSettingsDataTable
        Get
            Return Me.tablePlotSettings
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class ChaptersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDColumn As Global.System.Data.DataColumn

        Private columnTitleColumn As Global.System.Data.DataColumn

        Private columnlocXColumn As Global.System.Data.DataColumn

        Private columnlocYColumn As Global.System.Data.DataColumn

        Private columnContentColumn As Global.System.Data.DataColumn

        Private columnShortDescriptionColumn As Global.System.Data.DataColumn

        Private columnhasToolTipColumn As Global.System.Data.DataColumn

        Private columnnodeIndexColumn As Global.System.Data.DataColumn

        Private columnisFolderColumn As Global.System.Data.DataColumn

        Private columnparentIndexColumn As Global.System.Data.DataColumn

        Private columnisExpandedColumn As Global.System.Data.DataColumn

        Private columnisChildNodeColumn As Global.System.Data.DataColumn

        Private columnGenericString1Column As Global.System.Data.DataColumn

        Private columnGenericString2Column As Global.System.Data.DataColumn

        Private columnGenericString3Column As Global.System.Data.DataColumn

        Private columnGenericString4Column As Global.System.Data.DataColumn

        Private columnGenericInt1Column As Global.System.Data.DataColumn

        Private columnGenericInt2Column As Global.System.Data.DataColumn

        Private columnGenericBool1Column As Global.System.Data.DataColumn

        Private columnGenericBool2Column As Global.System.Data.DataColumn

        Private columnchapterNumberColumn As Global.System.Data.DataColumn

        Private columnchapterNameColumn As Global.System.Data.DataColumn

        Private columnchapterPartColumn As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property locXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocXColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property locYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocYColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ShortDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortDescriptionColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property hasToolTipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhasToolTipColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property nodeIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnodeIndexColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisFolderColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property parentIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparentIndexColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isExpandedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisExpandedColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isChildNodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisChildNodeColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString3Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString4Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chapterNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchapterNumberColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chapterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchapterNameColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property chapterPartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchapterPartColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Event ChaptersRowChanging As ChaptersRowChangeEventHandler

        Public Event ChaptersRowChanged As ChaptersRowChangeEventHandler

        Public Event ChaptersRowDeleting As ChaptersRowChangeEventHandler

        Public Event ChaptersRowDeleted As ChaptersRowChangeEventHandler

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ChaptersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class CharactersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDColumn As Global.System.Data.DataColumn

        Private columnNameColumn As Global.System.Data.DataColumn

        Private columnDescriptionColumn As Global.System.Data.DataColumn

        Private columnPersonalityColumn As Global.System.Data.DataColumn

        Private columnMotivationColumn As Global.System.Data.DataColumn

        Private columnBackstoryColumn As Global.System.Data.DataColumn

        Private columnArcColumn As Global.System.Data.DataColumn

        Private columnMiscColumn As Global.System.Data.DataColumn

        Private columnnodeIndexColumn As Global.System.Data.DataColumn

        Private columnisFolderColumn As Global.System.Data.DataColumn

        Private columnparentIndexColumn As Global.System.Data.DataColumn

        Private columnisExpandedColumn As Global.System.Data.DataColumn

        Private columnisChildNodeColumn As Global.System.Data.DataColumn

        Private columnGenericString1Column As Global.System.Data.DataColumn

        Private columnGenericString2Column As Global.System.Data.DataColumn

        Private columnGenericString3Column As Global.System.Data.DataColumn

        Private columnGenericString4Column As Global.System.Data.DataColumn

        Private columnGenericInt1Column As Global.System.Data.DataColumn

        Private columnGenericInt2Column As Global.System.Data.DataColumn

        Private columnGenericBool1Column As Global.System.Data.DataColumn

        Private columnGenericBool2Column As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescriptionColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PersonalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonalityColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MotivationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivationColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BackstoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackstoryColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArcColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiscColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property nodeIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnodeIndexColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisFolderColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property parentIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparentIndexColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isExpandedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisExpandedColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isChildNodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisChildNodeColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString3Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString4Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Event CharactersRowChanging As CharactersRowChangeEventHandler

        Public Event CharactersRowChanged As CharactersRowChangeEventHandler

        Public Event CharactersRowDeleting As CharactersRowChangeEventHandler

        Public Event CharactersRowDeleted As CharactersRowChangeEventHandler

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class CharactersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class ManuscriptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDColumn As Global.System.Data.DataColumn

        Private columnTextColumn As Global.System.Data.DataColumn

        Private columnTitleColumn As Global.System.Data.DataColumn

        Private columnFormatColumn As Global.System.Data.DataColumn

        Private columnGenericString1Column As Global.System.Data.DataColumn

        Private columnGenericString2Column As Global.System.Data.DataColumn

        Private columnGenericString3Column As Global.System.Data.DataColumn

        Private columnGenericString4Column As Global.System.Data.DataColumn

        Private columnGenericInt1Column As Global.System.Data.DataColumn

        Private columnGenericInt2Column As Global.System.Data.DataColumn

        Private columnGenericBool1Column As Global.System.Data.DataColumn

        Private columnGenericBool2Column As Global.System.Data.DataColumn

        Private columnLastPositionTextColumn As Global.System.Data.DataColumn

        Private columnLastPositionTitleColumn As Global.System.Data.DataColumn

        Private columnNovelLastNameColumn As Global.System.Data.DataColumn

        Private columnNovelKeywordsColumn As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTextColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property FormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormatColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString3Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString4Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LastPositionTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPositionTextColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property LastPositionTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPositionTitleColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NovelLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNovelLastNameColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NovelKeywordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNovelKeywordsColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Event ManuscriptRowChanging As ManuscriptRowChangeEventHandler

        Public Event ManuscriptRowChanged As ManuscriptRowChangeEventHandler

        Public Event ManuscriptRowDeleting As ManuscriptRowChangeEventHandler

        Public Event ManuscriptRowDeleted As ManuscriptRowChangeEventHandler

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class ManuscriptRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class NotesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDColumn As Global.System.Data.DataColumn

        Private columnSummaryColumn As Global.System.Data.DataColumn

        Private columnDescriptionColumn As Global.System.Data.DataColumn

        Private columnnodeIndexColumn As Global.System.Data.DataColumn

        Private columnisFolderColumn As Global.System.Data.DataColumn

        Private columnparentIndexColumn As Global.System.Data.DataColumn

        Private columnisExpandedColumn As Global.System.Data.DataColumn

        Private columnisChildNodeColumn As Global.System.Data.DataColumn

        Private columnGenericString1Column As Global.System.Data.DataColumn

        Private columnGenericString2Column As Global.System.Data.DataColumn

        Private columnGenericString3Column As Global.System.Data.DataColumn

        Private columnGenericString4Column As Global.System.Data.DataColumn

        Private columnGenericInt1Column As Global.System.Data.DataColumn

        Private columnGenericInt2Column As Global.System.Data.DataColumn

        Private columnGenericBool1Column As Global.System.Data.DataColumn

        Private columnGenericBool2Column As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummaryColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescriptionColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property nodeIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnodeIndexColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisFolderColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property parentIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparentIndexColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isExpandedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisExpandedColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isChildNodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisChildNodeColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString3Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString4Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Event NotesRowChanging As NotesRowChangeEventHandler

        Public Event NotesRowChanged As NotesRowChangeEventHandler

        Public Event NotesRowDeleting As NotesRowChangeEventHandler

        Public Event NotesRowDeleted As NotesRowChangeEventHandler

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class NotesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class PlotDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDColumn As Global.System.Data.DataColumn

        Private columnTitleColumn As Global.System.Data.DataColumn

        Private columnPremiseColumn As Global.System.Data.DataColumn

        Private columnAct1Column As Global.System.Data.DataColumn

        Private columnAct2Column As Global.System.Data.DataColumn

        Private columnAct3Column As Global.System.Data.DataColumn

        Private columnMainCharsColumn As Global.System.Data.DataColumn

        Private columnThemeColumn As Global.System.Data.DataColumn

        Private columnBackstoryColumn As Global.System.Data.DataColumn

        Private columnGenericString1Column As Global.System.Data.DataColumn

        Private columnGenericString2Column As Global.System.Data.DataColumn

        Private columnGenericString3Column As Global.System.Data.DataColumn

        Private columnGenericString4Column As Global.System.Data.DataColumn

        Private columnGenericInt1Column As Global.System.Data.DataColumn

        Private columnGenericInt2Column As Global.System.Data.DataColumn

        Private columnGenericBool1Column As Global.System.Data.DataColumn

        Private columnGenericBool2Column As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PremiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPremiseColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Act1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Act2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Act3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAct3Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MainCharsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainCharsColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ThemeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThemeColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property BackstoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackstoryColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString3Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString4Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Event PlotRowChanging As PlotRowChangeEventHandler

        Public Event PlotRowChanged As PlotRowChangeEventHandler

        Public Event PlotRowDeleting As PlotRowChangeEventHandler

        Public Event PlotRowDeleted As PlotRowChangeEventHandler

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PlotRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class PlotSettingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDColumn As Global.System.Data.DataColumn

        Private columnplotHeightColumn As Global.System.Data.DataColumn

        Private columnplotWidthColumn As Global.System.Data.DataColumn

        Private columnGenericString1Column As Global.System.Data.DataColumn

        Private columnGenericString2Column As Global.System.Data.DataColumn

        Private columnGenericString3Column As Global.System.Data.DataColumn

        Private columnGenericString4Column As Global.System.Data.DataColumn

        Private columnGenericInt1Column As Global.System.Data.DataColumn

        Private columnGenericInt2Column As Global.System.Data.DataColumn

        Private columnGenericBool1Column As Global.System.Data.DataColumn

        Private columnGenericBool2Column As Global.System.Data.DataColumn

        Private columnbackupRanColumn As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property plotHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplotHeightColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property plotWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplotWidthColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString3Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString4Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property backupRanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbackupRanColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Event PlotSettingsRowChanging As PlotSettingsRowChangeEventHandler

        Public Event PlotSettingsRowChanged As PlotSettingsRowChangeEventHandler

        Public Event PlotSettingsRowDeleting As PlotSettingsRowChangeEventHandler

        Public Event PlotSettingsRowDeleted As PlotSettingsRowChangeEventHandler

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PlotSettingsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class SubPlotsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnIDColumn As Global.System.Data.DataColumn

        Private columnSummaryColumn As Global.System.Data.DataColumn

        Private columnlocXColumn As Global.System.Data.DataColumn

        Private columnlocYColumn As Global.System.Data.DataColumn

        Private columnAdvancementColumn As Global.System.Data.DataColumn

        Private columnEventsColumn As Global.System.Data.DataColumn

        Private columnwidthColumn As Global.System.Data.DataColumn

        Private columnheightColumn As Global.System.Data.DataColumn

        Private columnbackgroundColumn As Global.System.Data.DataColumn

        Private columnforegroundColumn As Global.System.Data.DataColumn

        Private columnMiscColumn As Global.System.Data.DataColumn

        Private columnnodeIndexColumn As Global.System.Data.DataColumn

        Private columnisFolderColumn As Global.System.Data.DataColumn

        Private columnparentIndexColumn As Global.System.Data.DataColumn

        Private columnisExpandedColumn As Global.System.Data.DataColumn

        Private columnisChildNodeColumn As Global.System.Data.DataColumn

        Private columnGenericString1Column As Global.System.Data.DataColumn

        Private columnGenericString2Column As Global.System.Data.DataColumn

        Private columnGenericString3Column As Global.System.Data.DataColumn

        Private columnGenericString4Column As Global.System.Data.DataColumn

        Private columnGenericInt1Column As Global.System.Data.DataColumn

        Private columnGenericInt2Column As Global.System.Data.DataColumn

        Private columnGenericBool1Column As Global.System.Data.DataColumn

        Private columnGenericBool2Column As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummaryColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property locXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocXColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property locYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocYColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AdvancementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdvancementColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property EventsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventsColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property widthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwidthColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property heightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnheightColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property backgroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbackgroundColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property foregroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforegroundColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property MiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiscColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property nodeIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnodeIndexColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isFolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisFolderColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property parentIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparentIndexColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isExpandedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisExpandedColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property isChildNodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisChildNodeColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString3Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericString4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericString4Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericInt2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool1Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property GenericBool2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenericBool2Column
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Event SubPlotsRowChanging As SubPlotsRowChangeEventHandler

        Public Event SubPlotsRowChanged As SubPlotsRowChangeEventHandler

        Public Event SubPlotsRowDeleting As SubPlotsRowChangeEventHandler

        Public Event SubPlotsRowDeleted As SubPlotsRowChangeEventHandler

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class SubPlotsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property

    End Class

    Public Delegate Sub ChaptersRowChangeEventHandler(ByVal sender As Object, ByVal e As ChaptersRowChangeEvent)

    Public Delegate Sub CharactersRowChangeEventHandler(ByVal sender As Object, ByVal e As CharactersRowChangeEvent)

    Public Delegate Sub ManuscriptRowChangeEventHandler(ByVal sender As Object, ByVal e As ManuscriptRowChangeEvent)

    Public Delegate Sub NotesRowChangeEventHandler(ByVal sender As Object, ByVal e As NotesRowChangeEvent)

    Public Delegate Sub PlotRowChangeEventHandler(ByVal sender As Object, ByVal e As PlotRowChangeEvent)

    Public Delegate Sub PlotSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As PlotSettingsRowChangeEvent)

    Public Delegate Sub SubPlotsRowChangeEventHandler(ByVal sender As Object, ByVal e As SubPlotsRowChangeEvent)

End Class
