' A plain stand-in for the Crystal Reports renderer, which can't be had here (it is not rebuilt).
' This file holds CrystalDecisions.Windows.Forms.CrystalReportViewer: a UserControl with a
' toolbar (print, export, refresh, parameter panel, close), the report heading and a grid of the
' rows its ReportSource (a ReportDocument, or a report file name) reads from the database.

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
        GroupTree = 1
        ParameterPanel = 2
    End Enum

    ''' <summary>
    ''' Unlike the real CrystalReportViewer, which shows a paged, formatted preview of the report,
    ''' this stub shows only the report title and heading in a label and the read rows in a
    ''' read-only grid, with the total row in bold.
    ''' </summary>
    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly tlbViewer As New ToolStrip
        Private ReadOnly imlToolbar As New ImageList
        Private ReadOnly btnPrint As New ToolStripButton("Print")
        Private ReadOnly btnExport As New ToolStripButton("Export")
        Private ReadOnly btnRefresh As New ToolStripButton("Refresh")
        Private ReadOnly btnParameters As New ToolStripButton("Parameters")
        Private ReadOnly btnClose As New ToolStripButton("Close")
        Private ReadOnly lblHeading As New Label
        Private ReadOnly grdRows As New DataGridView
        Private ReadOnly lblStatus As New Label

        Private _reportSource As Object
        Private _document As ReportDocument
        Private _zoom As Integer = 100
        Private _shown As Boolean
        Private ReadOnly _logOnInfo As New TableLogOnInfos
        Private ReadOnly _parameterFieldInfo As New ParameterFields

        Public Property ActiveViewIndex As Integer = -1
        ''' <summary>
        ''' Only stored in this stub: no group tree or parameter panel is built, so setting
        ''' ToolPanelView changes nothing on screen, unlike the real viewer.
        ''' </summary>
        Public Property ToolPanelView As ToolPanelViewType = ToolPanelViewType.GroupTree
        Public Property SelectionFormula As String = ""

        Public Sub New()
            ' blank placeholder images; the toolbar buttons are known by their ImageIndex
            imlToolbar.ImageSize = New Size(16, 16)
            For i As Integer = 0 To 9
                imlToolbar.Images.Add(New Bitmap(16, 16))
            Next
            tlbViewer.ImageList = imlToolbar
            tlbViewer.GripStyle = ToolStripGripStyle.Hidden
            tlbViewer.Dock = DockStyle.Top
            For Each b As ToolStripButton In {btnPrint, btnExport, btnRefresh, btnParameters, btnClose}
                b.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                tlbViewer.Items.Add(b)
            Next
            btnPrint.ImageIndex = 1
            btnExport.ImageIndex = 8
            btnRefresh.ImageIndex = 9
            btnParameters.ImageIndex = 6
            btnClose.ImageIndex = 0
            btnClose.Alignment = ToolStripItemAlignment.Right
            AddHandler btnPrint.Click, AddressOf btnPrint_Click
            AddHandler btnExport.Click, AddressOf btnExport_Click
            AddHandler btnRefresh.Click, Sub() RefreshReport()
            ' The real viewer's parameter button opens a parameter panel; here it only hides or
            ' shows the heading label.
            AddHandler btnParameters.Click, Sub() lblHeading.Visible = Not lblHeading.Visible
            ' The real close button closes the current report view inside the viewer; this stub
            ' closes the whole form holding the viewer, if there is one.
            AddHandler btnClose.Click, Sub() Me.FindForm()?.Close()

            lblHeading.Dock = DockStyle.Top
            lblHeading.AutoSize = False
            lblHeading.Height = 60
            lblHeading.Padding = New Padding(4)
            lblHeading.BackColor = Color.White

            grdRows.Dock = DockStyle.Fill
            grdRows.ReadOnly = True
            grdRows.AllowUserToAddRows = False
            grdRows.AllowUserToDeleteRows = False
            grdRows.RowHeadersVisible = False
            grdRows.BackgroundColor = Color.White
            grdRows.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            grdRows.SelectionMode = DataGridViewSelectionMode.FullRowSelect

            lblStatus.Dock = DockStyle.Bottom
            lblStatus.Height = 20

            Controls.Add(grdRows)
            Controls.Add(lblHeading)
            Controls.Add(lblStatus)
            Controls.Add(tlbViewer)
        End Sub

#Region "Properties"

        ''' <summary>The report shown: a loaded ReportDocument, or the file name of a report.</summary>
        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                _document = Nothing
                _shown = False
                If IsHandleCreated AndAlso Visible Then ShowReport()
            End Set
        End Property

        Public ReadOnly Property LogOnInfo As TableLogOnInfos
            Get
                Return _logOnInfo
            End Get
        End Property

        Public ReadOnly Property ParameterFieldInfo As ParameterFields
            Get
                Return _parameterFieldInfo
            End Get
        End Property

        Public Property ShowCloseButton As Boolean
            Get
                Return btnClose.Visible
            End Get
            Set(ByVal value As Boolean)
                btnClose.Visible = value
            End Set
        End Property

        Public Property ShowExportButton As Boolean
            Get
                Return btnExport.Visible
            End Get
            Set(ByVal value As Boolean)
                btnExport.Visible = value
            End Set
        End Property

        Public Property ShowPrintButton As Boolean
            Get
                Return btnPrint.Visible
            End Get
            Set(ByVal value As Boolean)
                btnPrint.Visible = value
            End Set
        End Property

        Public Property ShowRefreshButton As Boolean
            Get
                Return btnRefresh.Visible
            End Get
            Set(ByVal value As Boolean)
                btnRefresh.Visible = value
            End Set
        End Property

        Public Property ShowParameterPanelButton As Boolean
            Get
                Return btnParameters.Visible
            End Get
            Set(ByVal value As Boolean)
                btnParameters.Visible = value
            End Set
        End Property

#End Region

        ''' <summary>Zoom in percent (1 = page width and 2 = whole page show at 100).</summary>
        Public Sub Zoom(ByVal zoomLevel As Integer)
            ' Only the grid font is scaled here, since there is no page image; the real viewer's
            ' special small values (page width, whole page) have no meaning in this stub and fall
            ' back to 100.
            _zoom = If(zoomLevel < 10, 100, zoomLevel)
            Dim fnt As New Font(Me.Font.FontFamily, Me.Font.Size * _zoom / 100.0F)
            grdRows.Font = fnt
            grdRows.DefaultCellStyle.Font = fnt
            grdRows.ColumnHeadersDefaultCellStyle.Font = fnt
        End Sub

        Public Sub RefreshReport()
            _shown = False
            ShowReport(True)
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            MyBase.OnLoad(e)
            If Not _shown Then ShowReport()
        End Sub

        ''' <summary>The document of ReportSource; a file name is loaded with the viewer's logon and parameters.</summary>
        Private Function Document() As ReportDocument
            If _document IsNot Nothing Then Return _document
            If TypeOf _reportSource Is ReportDocument Then
                _document = CType(_reportSource, ReportDocument)
            ElseIf TypeOf _reportSource Is String AndAlso CStr(_reportSource) <> "" Then
                Dim doc As New ReportDocument
                doc.Load(CStr(_reportSource))
                For Each t As Table In doc.Database.Tables
                    For Each li As TableLogOnInfo In _logOnInfo
                        If li.TableName = "" OrElse String.Equals(li.TableName, t.Name, StringComparison.OrdinalIgnoreCase) Then
                            t.ApplyLogOnInfo(li)
                            t.Location = li.ConnectionInfo.DatabaseName & ".dbo." & t.Name
                        End If
                    Next
                Next
                For Each pf As ParameterField In _parameterFieldInfo
                    Dim pd As ParameterFieldDefinition = doc.DataDefinition.ParameterFields(pf.ParameterFieldName)
                    pd.ApplyCurrentValues(pf.CurrentValues)
                Next
                doc.SelectionFormula = SelectionFormula
                _document = doc
            End If
            Return _document
        End Function

        Private Sub ShowReport(Optional ByVal bRefresh As Boolean = False)
            _shown = True
            grdRows.Columns.Clear()
            grdRows.Rows.Clear()
            lblHeading.Text = ""
            lblStatus.Text = ""
            Try
                Dim doc As ReportDocument = Document()
                If doc Is Nothing Then Exit Sub
                Dim data As ReportData = doc.GetData(bRefresh)
                lblHeading.Text = doc.Title & vbCrLf & String.Join("   ", data.Heading)
                For i As Integer = 0 To data.Captions.Count - 1
                    Dim iCol As Integer = grdRows.Columns.Add("c" & i, data.Captions(i))
                    grdRows.Columns(iCol).SortMode = DataGridViewColumnSortMode.NotSortable
                    If data.RightAligned(i) Then grdRows.Columns(iCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Next
                For Each r As String() In data.Rows
                    grdRows.Rows.Add(r)
                Next
                If data.TotalRow IsNot Nothing Then
                    Dim iRow As Integer = grdRows.Rows.Add(data.TotalRow)
                    grdRows.Rows(iRow).DefaultCellStyle.Font = New Font(If(grdRows.DefaultCellStyle.Font, grdRows.Font), FontStyle.Bold)
                End If
                lblStatus.Text = data.Rows.Count & " record(s)"
            Catch ex As Exception
                lblStatus.Text = ex.Message
                MessageBox.Show("Failed to show the report." & vbCrLf & ex.Message, "Report Viewer", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim doc As ReportDocument = Document()
            If doc Is Nothing Then Exit Sub
            Using dlg As New PrintDialog
                dlg.AllowSomePages = True
                If doc.PrintOptions.PrinterName <> "" Then dlg.PrinterSettings.PrinterName = doc.PrintOptions.PrinterName
                If dlg.ShowDialog(Me) = DialogResult.OK Then
                    Try
                        doc.PrintOptions.PrinterName = dlg.PrinterSettings.PrinterName
                        doc.PrintToPrinter(dlg.PrinterSettings.Copies, dlg.PrinterSettings.Collate, dlg.PrinterSettings.FromPage, dlg.PrinterSettings.ToPage)
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End Using
        End Sub

        Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim doc As ReportDocument = Document()
            If doc Is Nothing Then Exit Sub
            Using dlg As New SaveFileDialog
                ' The real viewer's export dialog offers more formats than these three.
                dlg.Filter = "Adobe Acrobat (*.pdf)|*.pdf|Microsoft Excel (*.xls)|*.xls|Rich Text Format (*.rtf)|*.rtf"
                If dlg.ShowDialog(Me) = DialogResult.OK Then
                    Dim opts As New ExportOptions With {.ExportDestinationType = ExportDestinationType.DiskFile,
                        .ExportDestinationOptions = New DiskFileDestinationOptions With {.DiskFileName = dlg.FileName}}
                    ' FilterIndex is 1-based, so each filter entry maps by position onto the
                    ' array: 1 is PDF, 2 is Excel, 3 is RTF.
                    opts.ExportFormatType = {ExportFormatType.PortableDocFormat, ExportFormatType.Excel, ExportFormatType.RichText}(dlg.FilterIndex - 1)
                    Try
                        doc.Export(opts)
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Export", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End Using
        End Sub

    End Class

End Namespace
