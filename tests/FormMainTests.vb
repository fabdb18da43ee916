''' <summary>
''' Drives FormMain against a MySQL server on localhost, sharing the default settings instance with
''' the form so that settings changed here are the ones the form reads. One test checks that the
''' server name is applied at start. Another inserts three ledger entries under a unique loan
''' number, clicks Verify, deletes them and then checks the running balances worked out in the
''' report table. A third checks the blank loan, missing ledger and unreachable server messages on a
''' single form in turn, with only the last changing the server box.
''' </summary>
Public Class FormMainTests

    Private ReadOnly Settings As Global.CitrusVerifierIntRec.My.MySettings = Global.CitrusVerifierIntRec.My.MySettings.Default

    'Opens FormMain on the local database server, as a user who typed localhost in the server box.
    Private Function OpenOnLocalhost() As FormMain
        Dim form As New FormMain()
        form.Show()
        form.txtServerName.Text = "localhost"
        Return form
    End Function

    <Fact>
    Public Sub StartFillsServerBoxAndPointsConnectionAtThatServer()
        Settings.ServerName = "ledger-server"
        Using form As New FormMain()
            form.Show()
            Assert.Equal("ledger-server", form.txtServerName.Text)
            Assert.Equal("ledger-server", New MySqlConnectionStringBuilder(Settings.citrussldbConnectionString).Server)
        End Using
    End Sub

    <Fact>
    Public Sub VerifyShowsLedgerWithRunningBalances()
        Using form As FormMain = OpenOnLocalhost()
            Dim loanNo As String = "T" & Guid.NewGuid().ToString("N").Substring(0, 12)
            Dim builder As New MySqlConnectionStringBuilder(Settings.UserDBConnectionString) With {.Server = "localhost"}
            Using conn As New MySqlConnection(builder.ConnectionString)
                conn.Open()
                Dim insert As New MySqlCommand("INSERT INTO loan_ledger (loan_no, doc_date, doc_type, doc_num, debit, credit, debit_int, credit_int, service, fines) " &
                                               "VALUES (@loan, @date, @type, @num, @debit, @credit, @debitInt, @creditInt, @service, @fines)", conn)
                For Each doc As Object() In {New Object() {"2026-03-10", "OR", "P-2", 0, 2000, 0, 90, 20, 5},
                                             New Object() {"2026-01-05", "REL", "R-1", 10000, 0, 0, 0, 0, 0},
                                             New Object() {"2026-02-05", "INT", "I-1", 0, 0, 100, 0, 0, 0}}
                    insert.Parameters.Clear()
                    insert.Parameters.AddWithValue("@loan", loanNo)
                    For i As Integer = 0 To 8
                        insert.Parameters.AddWithValue({"@date", "@type", "@num", "@debit", "@credit", "@debitInt", "@creditInt", "@service", "@fines"}(i), doc(i))
                    Next
                    insert.ExecuteNonQuery()
                Next
                Try
                    form.txtLoanNo.Text = loanNo
                    form.btnVerify.PerformClick()
                Finally
                    Dim cleanup As New MySqlCommand("DELETE FROM loan_ledger WHERE loan_no = @loan", conn)
                    cleanup.Parameters.AddWithValue("@loan", loanNo)
                    cleanup.ExecuteNonQuery()
                End Try
            End Using

            Dim table = form.ReportDataSet.repDataTable
            Assert.Equal("", form.lblStatus.Text)
            Assert.Equal({"R-1", "I-1", "P-2"}, From row In table Select row.doc_num)
            Assert.Equal({10000.0, 10000.0, 8000.0}, From row In table Select row.principal)
            Assert.Equal({0.0, 100.0, 10.0}, From row In table Select row.colInterest)
            Assert.Equal({0.0, 0.0, 2115.0}, From row In table Select row.TotalPayments)
            Assert.Equal(3, form.dgvLedger.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub VerifyReportsBlankLoanMissingLedgerAndUnreachableServer()
        Using form As FormMain = OpenOnLocalhost()
            form.btnVerify.PerformClick()
            Assert.Equal("Enter a loan number.", form.lblStatus.Text)
            Assert.Equal(0, form.ReportDataSet.repDataTable.Count)

            form.txtLoanNo.Text = "NO-SUCH-LOAN"
            form.btnVerify.PerformClick()
            Assert.Equal("No ledger found for loan NO-SUCH-LOAN.", form.lblStatus.Text)
            Assert.Equal(0, form.ReportDataSet.repDataTable.Count)

            form.txtServerName.Text = "no-such-host.invalid"
            form.btnVerify.PerformClick()
            Assert.Contains("Unable to connect", form.lblStatus.Text)
            Assert.Equal(0, form.ReportDataSet.repDataTable.Count)
        End Using
    End Sub
End Class
