''' <summary>
''' A single form looks up a loan's ledger and lists each entry with running principal and interest
''' balances. On load it counts the start, puts the saved server name in the server box and rewrites
''' the stored connection strings to use it. Verify applies the server box again, clears the report
''' table, reads the loan's ledger rows in date order and adds one report row per entry. A blank
''' loan number, a loan with no rows or a MySQL error each leave a message in the status label
''' instead.
''' </summary>
Public Class FormMain

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        My.Settings.UsageCounter += 1
        txtServerName.Text = My.Settings.ServerName
        ApplyConnection()
    End Sub

    'Points the connection strings at the server typed in the server box.
    Private Sub ApplyConnection()
        My.Settings.ServerName = txtServerName.Text.Trim()
        Dim builder As New MySqlConnectionStringBuilder(My.Settings.UserDBConnectionString)
        builder.Server = My.Settings.ServerName
        My.Settings.UserDBConnectionString = builder.ConnectionString
        My.Settings.RunTimeConnectionString = My.Settings.UserDBConnectionString
    End Sub

    Private Sub btnVerify_Click(sender As Object, e As EventArgs) Handles btnVerify.Click
        Dim loanNo As String = txtLoanNo.Text.Trim()
        If loanNo = "" Then
            lblStatus.Text = "Enter a loan number."
            Return
        End If
        lblStatus.Text = ""
        ReportDataSet.repDataTable.Clear()
        ApplyConnection()
        Try
            Using conn As New MySqlConnection(My.Settings.citrussldbConnectionString)
                conn.Open()
                Dim cmd As New MySqlCommand("SELECT doc_date, doc_type, doc_num, debit, credit, debit_int, credit_int, service, fines " &
                                            "FROM loan_ledger WHERE loan_no = @loan_no ORDER BY doc_date, id", conn)
                cmd.Parameters.AddWithValue("@loan_no", loanNo)
                Dim principal As Double = 0
                Dim interest As Double = 0
                Using reader As MySqlDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        Dim debit As Double = CDbl(reader("debit"))
                        Dim credit As Double = CDbl(reader("credit"))
                        Dim debitInt As Double = CDbl(reader("debit_int"))
                        Dim creditInt As Double = CDbl(reader("credit_int"))
                        Dim service As Double = CDbl(reader("service"))
                        Dim fines As Double = CDbl(reader("fines"))
                        principal += debit - credit
                        interest += debitInt - creditInt
                        ReportDataSet.repDataTable.AddrepDataTableRow(CDate(reader("doc_date")), reader("doc_type").ToString(), reader("doc_num").ToString(),
                                                                      debit, credit, principal, debitInt, creditInt, interest,
                                                                      service, fines, credit + creditInt + service + fines)
                    End While
                End Using
            End Using
            If ReportDataSet.repDataTable.Count = 0 Then
                lblStatus.Text = "No ledger found for loan " & loanNo & "."
            End If
        Catch ex As MySqlException
            lblStatus.Text = ex.Message
        End Try
    End Sub
End Class
