''' <summary>
''' Lets the user filter cheque records by date range, customer name, amount and bank, then opens
''' the matching rows in a report preview. On load, the bank list is filled from the Banks table.
''' The print button turns each filled-in filter into an AND clause and appends it to a base query
''' on Cheque.
''' </summary>
Public Class frmChecksReport

    Private Sub frmChecksReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim dtData As DataTable = GetDataFromTable("SELECT * FROM Banks")
            ' A blank row with ID 0 is placed first, so the combo can show an empty entry, which
            ' means no bank filter.
            Dim Rowselect As DataRow = dtData.NewRow
            Rowselect("BankName") = ""
            Rowselect("ID") = 0
            dtData.Rows.InsertAt(Rowselect, 0)

            cmbBanks.DataSource = dtData
            cmbBanks.DisplayMember = "BankName"
            cmbBanks.ValueMember = "ID"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim dtCheques As DataTable
        Dim wh As String = ""
        If dtpFromDate.Checked Then
            ' A date bound applies only while its picker is checked, and DATEVALUE on both sides
            ' compares dates without times.
            wh &= " AND DATEVALUE(CheckDate) >= DATEVALUE('" & dtpFromDate.Value.ToShortDateString & "')"
        End If

        If dtpToDate.Checked Then
            wh &= " AND DATEVALUE(CheckDate) <= DATEVALUE('" & dtpToDate.Value.ToShortDateString & "')"
        End If

        If txtCustomerName.Text.Trim <> "" Then
            wh &= " AND Customer Like '%" & txtCustomerName.Text.Replace("'", "''") & "%'"
        End If

        ' An amount with a dot must match exactly, while a whole number matches the integer part,
        ' so "150" finds 150.75 but "150.5" finds only 150.5.
        If txtCheckValue.Text.Contains(".") Then
            If Val(txtCheckValue.Text) > 0 Then
                wh &= " AND CheckAmmount = " & Str(Val(txtCheckValue.Text))
            End If
        Else
            If Val(txtCheckValue.Text) > 0 Then
                wh &= " AND INT(CheckAmmount) = " & Str(Val(txtCheckValue.Text))
            End If
        End If

        If cmbBanks.Text <> "" Then
            wh &= " AND Bank = '" & cmbBanks.Text.Replace("'", "''") & "'"
        End If

        Try
            ' The always-present CheckNo condition lets every optional clause begin with AND.
            dtCheques = GetDataFromTable("SELECT * FROM Cheque WHERE CheckNo <>''" & wh)
            If dtCheques Is Nothing Then
                Throw New Exception("")
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Dim PrintReportForm As New ReportViewForm
        PrintReportForm.PrintPreview("AllCheckReport", "", "") = dtCheques
        PrintReportForm.ShowDialog()

    End Sub
    Private Sub txtCheckValue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCheckValue.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = "." Or e.KeyChar = Convert.ToChar(Keys.Delete) Or e.KeyChar = Convert.ToChar(Keys.Back) Then
            ' Typing a second dot is rejected, keeping at most one decimal point from keystrokes.
            If e.KeyChar = "." And Not (txtCheckValue.Text.IndexOf(".") = -1) Then e.KeyChar = ""
        Else
            e.KeyChar = ""
        End If
    End Sub

    Private Sub txtCheckValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCheckValue.TextChanged

    End Sub

End Class
