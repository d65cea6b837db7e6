''' <summary>
''' Edits customer records, with ID holding the key of the customer picked in the search dialog and
''' zero meaning that no customer is loaded. Searching sets ID and fills the text boxes. Saving runs
''' an UPDATE when ID is positive and an INSERT otherwise, first asking for confirmation when the
''' name already exists. Deleting removes the row whose key is ID. After a save or delete that
''' reports exactly one affected row, ID goes back to zero and the fields are cleared, so the next
''' save inserts a new customer. Printing hands the whole Customer table to a report shown in a
''' viewer dialog.
''' </summary>
Public Class frmCustomers

    ''' <summary>
    ''' Key of the loaded customer; btnSave_Click updates when it is above zero and inserts when it
    ''' is zero.
    ''' </summary>
    Dim ID As Integer = 0
    Private Sub frmCustomers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter acts like Tab, so the user can step through the fields with the Enter key.
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmCustomers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub FillText()
        Dim result As DataTable
        Try
            ' If the query fails, no customer is loaded, so the fields that stay are not saved over it.
            result = GetDataFromTable("SELECT * FROM Customer WHERE CustId = " + ID.ToString)
        Catch ex As Exception
            ID = 0
            MessageBox.Show(ex.Message)
            Return
        End Try
        ' With no matching row the text boxes keep their old text, while ID still holds the key
        ' that was searched for.
        If (result.Rows.Count > 0) Then
            txtCustName.Text = result.Rows(0).Item("CustName").ToString()
            txtAddress.Text = result.Rows(0).Item("Address").ToString()
            txtPhone.Text = result.Rows(0).Item("Phone").ToString()
            txtEmail.Text = result.Rows(0).Item("Email").ToString()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' A name of only spaces counts as empty and stops the save.
        If (txtCustName.Text.Trim() = "") Then
            MessageBox.Show("الرجاء ادخال اسم العميل")
            Return
        End If

        Dim result As Integer = 0
        If (ID > 0) Then
            Try
                ' Single quotes are doubled so that typed text stays inside the SQL string
                ' literals built here.
                result = DoCommand("UPDATE Customer SET CustName = '" + txtCustName.Text.Replace("'", "''") + "', Address ='" + txtAddress.Text.Replace("'", "''") + "', Phone ='" + txtPhone.Text.Replace("'", "''") + "', Email = '" + txtEmail.Text.Replace("'", "''") + _
                "' WHERE CustId = " + ID.ToString(), Nothing, False)
            Catch ex As Exception
                ' A failed command counts as zero rows affected, so the message below shows 0.
                result = 0
            End Try

            ' Success needs exactly one affected row; for example, if no row has the current key,
            ' the result is 0 and the fields keep their text.
            If (result = 1) Then
                ID = 0
                txtAddress.Text = ""
                txtCustName.Text = ""
                txtPhone.Text = ""
                txtEmail.Text = ""
                txtCustName.Focus()
            Else
                MessageBox.Show("لم يتم حفظ العميل   ,  " + CStr(result))
            End If
        Else

            Dim duplicates As DataTable

            Try

                ' The duplicate check compares the trimmed name, but the INSERT stores the
                ' untrimmed text, so " Ali" is saved with its space yet is matched as "Ali".
                duplicates = GetDataFromTable("SELECT * FROM Customer WHERE CustName = '" + txtCustName.Text.Trim.Replace("'", "''") + "'")
                If (duplicates.Rows.Count > 0) Then
                    ' Answering No leaves without inserting; Yes falls through to the INSERT.
                    If (MessageBox.Show("اسم العميل مكرر هل تريد الاستمرار بالحفظ", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No) Then
                        Return
                    End If
                End If

                result = DoCommand("INSERT INTO Customer (CustName,Address,Phone,Email) VALUES ('" + txtCustName.Text.Replace("'", "''") + "','" + txtAddress.Text.Replace("'", "''") + "', '" + txtPhone.Text.Replace("'", "''") + "', '" + txtEmail.Text.Replace("'", "''") + "')", Nothing, False)


            Catch ex As Exception
                result = 0
            End Try

            If (result = 1) Then
                ID = 0
                txtAddress.Text = ""
                txtCustName.Text = ""
                txtPhone.Text = ""
                txtEmail.Text = ""
                txtCustName.Focus()
            Else
                MessageBox.Show("لم يتم حفظ العميل   ,  " + CStr(result))
            End If

        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim frm As New frmCustomerSearch
        If (frm.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ID = frm.ID
            FillText()
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Try

            If (MessageBox.Show("هل انت متاكد من الحذف", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No) Then
                Return
            End If
            Dim result As Integer = 0
            ' After a clear, ID is zero, so this deletes only a row whose CustId is 0, if there is
            ' one.
            result = DoCommand("DELETE FROM Customer WHERE CustId =" + ID.ToString(), Nothing, False)
            If (result = 1) Then
                ID = 0
                txtAddress.Text = ""
                txtCustName.Text = ""
                txtPhone.Text = ""
                txtEmail.Text = ""
                txtCustName.Focus()
            Else
                MessageBox.Show("لم يتم الحذف   ,  " + CStr(result))
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Dim result As DataTable
        Try
            result = GetDataFromTable("SELECT * FROM Customer")
        Catch ex As Exception
            ' If the table cannot be loaded, no report is opened and no message is shown.
            Return
        End Try

        Dim r As New ReportViewForm
        r.CrystalReportViewer.ReportSource = New CustomerInfo
        ' The data source is set on the report object just assigned, so the report lists every
        ' customer row.
        r.CrystalReportViewer.ReportSource.SetDataSource(result)
        r.ShowDialog()

    End Sub

End Class
