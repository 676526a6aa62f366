Imports System.Web.UI.WebControls

Public Class Log
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Get_Daily_log()
        End If
    End Sub
    ''' <summary>
    ''' A CompID query value filters to that company, upper-cased; without one, every call is
    ''' listed. Both lists sort newest first by endtime.
    ''' </summary>
    Sub Get_Daily_log()
        If Not String.IsNullOrWhiteSpace(Request.QueryString("CompID")) Then
            Dim companyID As String = Request.QueryString("CompID").ToUpper()
            ' display the phone log for a specific company.
            tblsrvcallLogDS.SelectParameters.Clear()
            tblsrvcallLogDS.SelectParameters.Add("CompID", companyID)
            tblsrvcallLogDS.SelectCommand = "Select * From tblSrvCallLog Where CompID = @CompID order by endtime desc "
            txtCompID.Text = companyID
            hidCompID.Value = companyID
        Else
            'get all the phone log
            tblsrvcallLogDS.SelectCommand = "Select * From tblSrvCallLog order by endtime desc "
            ' The literal "CompID" means no filter; lblExport_Click compares hidCompID against it,
            ' so both must keep the same text.
            txtCompID.Text = "CompID"
            hidCompID.Value = "CompID"
        End If

        grdLog.DataBind()
    End Sub

    Protected Sub lblExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblExport.Click
        Dim adpCallLog As New sqlserver_localTableAdapters.tblSrvCallLog1TableAdapter()
        Dim table As DataTable
        ' get data from tblsrvcalllog table from sqlserver_local.mdf
        If StrComp(hidCompID.Value, "CompID") = 0 Then
            table = adpCallLog.GetData()
        Else
            ' hidCompID carries the filter across the postback, because Get_Daily_log runs only on
            ' first load.
            table = adpCallLog.GetDataBy(hidCompID.Value)
        End If

        ExportToSpreadsheet(table, "Excel Export")
        table.Dispose()
    End Sub
    ''' <summary>
    ''' Writes UTF-8 CSV with a byte order mark as a download named name plus ".csv". The header
    ''' omits a column named ID, the rows omit the first column; they align only when ID comes
    ''' first. Commas and line breaks are removed rather than quoted, and every line ends with a
    ''' comma.
    ''' </summary>
    Sub ExportToSpreadsheet(table As DataTable, name As String)
        '## Exports a DataTable to an Excel SpreadSheet

        'clear the buffer stream
        Response.Clear()
        'Add BOM at the start of the output
        Response.Write(ChrW(65279))
        'set the response mime type for excel
        Context.Response.ContentType = "text/csv"
        'set the response charset
        Context.Response.Charset = "UTF-8"

        For Each column As DataColumn In table.Columns

            If StrComp(column.ColumnName, "ID") <> 0 Then
                Context.Response.Write(column.ColumnName + ",")
            End If
        Next
        Context.Response.Write(System.Environment.NewLine)
        For Each row As DataRow In table.Rows
            'start index for column j is 1 since we don't want the first column(id column). Remember the first column index starts at 0
            For j As Integer = 1 To table.Columns.Count() - 1

                'write data for the row
                'replace the , and line change with emptystring

                Response.Write(CsvCell(row(j).ToString().Replace(",", System.String.Empty).Replace(vbCr, System.String.Empty).Replace(vbLf, System.String.Empty)) + ",")

            Next
            'start a new line
            Context.Response.Write(System.Environment.NewLine)

        Next
        'setup the content disposition for the excel file
        Context.Response.AppendHeader("Content-Disposition", "attachment; filename=""" + name + ".csv""")
        'write the file to the response stream
        Context.Response.End()
    End Sub

    ''' <summary>
    ''' A value starting with =, +, -, @ or tab gets a leading quote, so "-5" becomes "'-5". An
    ''' empty string is returned unchanged.
    ''' </summary>
    Private Function CsvCell(value As String) As String
        ' keep spreadsheet programs from reading a cell as a formula
        If value.Length > 0 AndAlso ("=+-@" & vbTab).IndexOf(value(0)) >= 0 Then
            Return "'" & value
        End If
        Return value
    End Function

End Class
