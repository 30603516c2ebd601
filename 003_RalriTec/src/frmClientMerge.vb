''' <summary>
''' Exports rows of the CLIENTS table to a new Excel workbook at a path the user picks, optionally
''' filtered by fee earner and client type. The file lookup button opens a save dialog, and its
''' FileOk handler copies the chosen path into the filename box. The save handler requires that path
''' before it does anything else. It then builds a parameterised query, fills a DataSet, writes a
''' header row and one sheet row per record, saves the workbook and hides the form. Cancel only
''' hides the form, so the same instance can be shown again.
''' </summary>
Public Class frmClientMerge

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' A VB string comparison with Nothing is also true for an empty string, so a blank box is
        ' rejected too.
        If txtFilename.Text = Nothing Then
            clsMessage.ShowWarning("Invalid export filename", "Export filename must be specified")
            Exit Sub
        End If

        Dim SQL As String = "select * from dbo.CLIENTS "
        Dim SqlFiltered As String
        Dim condText As String = ""

        ' The first active filter adds WHERE and a later one adds AND. With both set this gives "
        ' WHERE [FeeEarner] = @FeeEarner AND [ClientType] = @ClientType", and with neither set
        ' every client is exported.
        If lupFeeEarner.Value <> Nothing Then condText += IIf(condText <> Nothing, " AND ", " WHERE ") & "[FeeEarner] = @FeeEarner"
        If lupClientType.Value <> Nothing Then condText += IIf(condText <> Nothing, " AND ", " WHERE ") & "[ClientType] = @ClientType"

        SqlFiltered = SQL & condText

        Dim ds As New DataSet()


        Dim excelApp As Excel.Application = New Excel.ApplicationClass

        Dim conn As New SqlClient.SqlConnection()
        conn.ConnectionString = "data source=;initial catalog=pubs;User ID=sa;Password="
        Dim c As SqlClient.SqlConnection = DataAccess.OpenDBConn
        Dim adp As New SqlClient.SqlDataAdapter(SqlFiltered, c)
        ' Parameters are added under the same conditions as the clauses, so each placeholder in
        ' the SQL gets a value.
        If lupFeeEarner.Value <> Nothing Then adp.SelectCommand.Parameters.AddWithValue("@FeeEarner", lupFeeEarner.Value)
        If lupClientType.Value <> Nothing Then adp.SelectCommand.Parameters.AddWithValue("@ClientType", lupClientType.Value)
        adp.Fill(ds)

        Dim CommandString As String = Reflection.Assembly.GetExecutingAssembly().Location
        Dim currentDir As String = CommandString.Substring(0, CommandString.LastIndexOf("\") + 1)

        With excelApp
            .SheetsInNewWorkbook = 1
            .Workbooks.Add()

            .Worksheets(1).Select()

            Dim i As Integer
            ' Row 1 holds the column names. Excel cells are 1-based, so DataSet column i goes to
            ' sheet column i + 1.
            For i = 0 To ds.Tables(0).Columns.Count - 1
                .Cells(1, i + 1).Value = ds.Tables(0).Columns(i).ColumnName.ToString()
            Next

            Dim x As Integer
            For x = 0 To ds.Tables(0).Rows.Count - 1
                For i = 0 To ds.Tables(0).Columns.Count - 1
                    ' Data starts on row 2, so DataSet row 0, column 0 lands in cell (2, 1). Each
                    ' value is written as its ToString text.
                    .Cells(x + 2, i + 1).Value = ds.Tables(0).Rows(x).ItemArray(i).ToString()
                Next
            Next
            .ActiveWorkbook.SaveAs(txtFilename.Text, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Excel.XlSaveAsAccessMode.xlNoChange, Type.Missing, Type.Missing, Type.Missing, Type.Missing)
            .ActiveWorkbook.Close(Type.Missing, Type.Missing, Type.Missing)
        End With
        c.Close()
        c = Nothing


        MessageBox.Show("File exported sucessfully.", "Exporting done", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Hide()

        ' Quitting and dropping the reference before forcing a collection lets the Excel
        ' automation object be released.
        excelApp.Quit()
        excelApp = Nothing
        System.GC.Collect()

    End Sub

    Private Sub btnFileLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileLookup.Click
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.DefaultExt = ".xls"
        SaveFileDialog1.Filter = "Excel files (*.xls)|*.xls"
        ' The dialog result is not checked here, because the path only reaches txtFilename through
        ' the FileOk handler.
        SaveFileDialog1.ShowDialog()

    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        txtFilename.Text = SaveFileDialog1.FileName
    End Sub


End Class
