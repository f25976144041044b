' STAND-IN: Microsoft.Reporting.WinForms (the ReportViewer control), a library that can't be had here.
' Own code, only the members the program's report forms use. It renders no .rdlc layout: RefreshReport lists the rows
' of the report's data sources in a grid under the report's DisplayName, so the report's data can be seen.

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal = 0
        PrintLayout = 1
    End Enum

    Public Enum ZoomMode
        FullPage = 0
        PageWidth = 1
        Percent = 2
    End Enum

    Public Class ReportDataSource

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public Property Name As String

        ' The report's data: a BindingSource, DataView, DataTable or other list.
        Public Property Value As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
    End Class

    Public MustInherit Class Report
        Public Property DisplayName As String
    End Class

    Public NotInheritable Class LocalReport
        Inherits Report

        Private ReadOnly _dataSources As New ReportDataSourceCollection

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        ' Kept only: no .rdlc is rendered.
        Public Property ReportEmbeddedResource As String
    End Class

    Public NotInheritable Class ServerReport
        Inherits Report
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _localReport As New LocalReport
        Private ReadOnly _serverReport As New ServerReport
        Private ReadOnly _title As New Label
        Private ReadOnly _pages As New TableLayoutPanel
        Private _displayMode As DisplayMode = DisplayMode.Normal

        Public Sub New()
            _pages.Dock = DockStyle.Fill
            _pages.ColumnCount = 1
            _pages.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            _title.Dock = DockStyle.Top
            _title.Height = 24
            _title.TextAlign = ContentAlignment.MiddleLeft
            _title.Font = New Font(Font, FontStyle.Bold)
            Controls.Add(_pages)
            Controls.Add(_title)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _localReport
            End Get
        End Property

        Public ReadOnly Property ServerReport As ServerReport
            Get
                Return _serverReport
            End Get
        End Property

        ''' <summary>
        ''' Stored only: with no toolbar, zoom, document map or prompt area here, these settings
        ''' change nothing on screen, unlike in the real ReportViewer.
        ''' </summary>
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent
        Public Property DocumentMapWidth As Integer = 25
        Public Property ShowBackButton As Boolean = True
        Public Property ShowContextMenu As Boolean = True
        Public Property ShowCredentialPrompts As Boolean = True
        Public Property ShowDocumentMapButton As Boolean = True
        Public Property ShowFindControls As Boolean = True
        Public Property ShowParameterPrompts As Boolean = True
        Public Property ShowProgress As Boolean = True
        Public Property ShowPromptAreaButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True
        Public Property ShowStopButton As Boolean = True

        Public ReadOnly Property DisplayMode As DisplayMode
            Get
                Return _displayMode
            End Get
        End Property

        ''' <summary>
        ''' Only records the mode; the real control switches its view to a print layout, while the
        ''' grids here stay as they are.
        ''' </summary>
        Public Sub SetDisplayMode(mode As DisplayMode)
            _displayMode = mode
        End Sub

        ' Takes the rows of each data source as they are now (as a report does) and lists them in a grid.
        Public Sub RefreshReport()
            ' Finishes its work before returning, whereas the real RefreshReport processes the
            ' report in the background.
            _title.Text = _localReport.DisplayName
            _pages.SuspendLayout()
            While _pages.Controls.Count > 0
                _pages.Controls(0).Dispose()
            End While
            _pages.RowStyles.Clear()
            _pages.RowCount = Math.Max(1, _localReport.DataSources.Count)
            For Each source As ReportDataSource In _localReport.DataSources
                Dim grid As New DataGridView
                grid.Name = source.Name
                grid.Dock = DockStyle.Fill
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                grid.RowHeadersVisible = False
                grid.BackgroundColor = SystemColors.Window
                grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
                grid.DataSource = Rows(source.Value)
                _pages.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F / _pages.RowCount))
                _pages.Controls.Add(grid)
            Next
            _pages.ResumeLayout()
        End Sub

        Private Shared Function Rows(value As Object) As Object
            Dim list As Object = value
            If TypeOf list Is BindingSource Then list = DirectCast(list, BindingSource).List
            If TypeOf list Is DataView Then Return DirectCast(list, DataView).ToTable()
            If TypeOf list Is DataTable Then Return DirectCast(list, DataTable).Copy()
            Return list
        End Function
    End Class

End Namespace
