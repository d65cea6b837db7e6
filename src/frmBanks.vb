''' <summary>
''' Maintains rows of the Banks table through one form, with the field ID holding the key of the
''' bank being edited and 0 meaning none. Search opens frmBankSearch, takes its ID when the dialog
''' returns OK, and calls FillText to load that row into the three text boxes. Save updates that row
''' when ID is above 0 and inserts a new row otherwise, while Delete removes the row with that key.
''' After a successful save or delete the form sets ID back to 0 and clears the boxes, so the next
''' Save inserts.
''' </summary>
Public Class frmBanks

    ''' <summary>
    ''' Key of the loaded bank; while it is 0, btnSave inserts a new row instead of updating one.
    ''' </summary>
    Dim ID As Integer = 0

    Private Sub frmBanks_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Enter Then

            ' Turns Enter into Tab, so pressing Enter moves focus to the next control.
            SendKeys.Send("{TAB}")

        End If
    End Sub

    Private Sub frmBanks_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FillText()
        Dim dt As DataTable

        Try
            ' The key is an Integer, so it is concatenated into the query without quotes.
            dt = GetDataFromTable("SELECT * FROM Banks WHERE ID = " & ID.ToString)
        Catch ex As Exception
            ' If the lookup throws, no bank is loaded, so the fields that stay are not saved over it.
            ID = 0
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' Only the first row is read; when no row matches, the boxes keep their current text.
        If dt.Rows.Count > 0 Then

            txtBankName.Text = dt.Rows(0).Item("BankName").ToString
            txtAccountNo.Text = dt.Rows(0).Item("AccountNo").ToString
            txtBranch.Text = dt.Rows(0).Item("Branch").ToString

        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Trim makes a name of only spaces count as empty, so nothing is written.
        If txtBankName.Text.Trim = "" Then
            MessageBox.Show("الرجاء ادخال اسم البنك")
            Exit Sub
        End If

        Dim result As Integer = 0

        If ID > 0 Then
            Try
                ' Each text has its single quotes doubled so it stays inside its quoted literal,
                ' e.g. O'Neil becomes O''Neil.
                result = DoCommand("UPDATE Banks SET BankName = '" & txtBankName.Text.Replace("'", "''") & _
                                         "', AccountNo ='" & txtAccountNo.Text.Replace("'", "''") & _
                                         "', Branch ='" & txtBranch.Text.Replace("'", "''") & _
                                         "' WHERE ID = " & ID.ToString, Nothing, False)
            Catch ex As Exception
                ' A thrown error becomes result 0, so it shows the same failure message as any
                ' return other than 1.
                result = 0
            End Try

            ' Only a return of exactly 1 counts as success; any other value is shown after the
            ' message.
            If result = 1 Then 'succeed to Update 
                ID = 0
                txtAccountNo.Text = ""
                txtBankName.Text = ""
                txtBranch.Text = ""
                txtBankName.Focus()
            Else 'Failed
                MessageBox.Show("لم يتم حفظ البنك   ,  " & result)
            End If
        Else
            Try
                result = DoCommand("INSERT INTO Banks (BankName,AccountNo,Branch) VALUES ('" & _
                                          txtBankName.Text.Replace("'", "''") & "','" & _
                                          txtAccountNo.Text.Replace("'", "''") & "', '" & _
                                          txtBranch.Text.Replace("'", "''") & "')", Nothing, False)
            Catch ex As Exception
                result = 0
            End Try

            If result = 1 Then 'succeed to Insert 
                ' Clearing the boxes and focusing the name readies the form for another new entry.
                ID = 0
                txtAccountNo.Text = ""
                txtBankName.Text = ""
                txtBranch.Text = ""
                txtBankName.Focus()
            Else 'Failed
                MessageBox.Show("لم يتم حفظ البنك   ,  " & result)
            End If
        End If


    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim searchForm As New frmBankSearch

        If searchForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ID = searchForm.ID
            FillText()
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Try
            ' Answering No leaves both the row and the boxes unchanged.
            If MessageBox.Show("هل انت متاكد من الحذف", "", System.Windows.Forms.MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            Dim result As Integer = 0

            result = DoCommand("DELETE FROM Banks WHERE ID =" & ID.ToString, Nothing, False)

            If result = 1 Then 'succeed to Delete 
                ID = 0
                txtAccountNo.Text = ""
                txtBankName.Text = ""
                txtBranch.Text = ""
                txtBankName.Focus()
            Else 'Failed
                MessageBox.Show("لم يتم الحذف   ,  " & result)
            End If


        Catch ex As Exception
            ' Unlike Save, errors here show the exception text rather than a result code.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
