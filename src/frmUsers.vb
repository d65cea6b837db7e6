''' <summary>
''' Maintains the Users table in one form. The grid lists every user, and clicking a row loads it
''' into the text boxes and ID. Save then updates that row when ID is above zero, or inserts a new
''' one otherwise. New, and each successful save or delete, go through ClearText, which resets ID to
''' zero so the next Save inserts.
''' </summary>
Public Class frmUsers

    ' Zero means no user is picked: Save inserts. Otherwise Save updates and Delete removes that row.
    Dim ID As Integer = 0

    Private Sub frmUsers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Enter acts as Tab and moves to the next control.
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillGrid()
    End Sub

    Private Sub FillGrid()
        Dim dt As DataTable

        Try
            dt = GetDataFromTable("SELECT ID,UserName,Password FROM Users ORDER BY UserName")
        Catch ex As Exception
            Exit Sub
        End Try

        DataGridView1.DataSource = dt

    End Sub

    Private Sub DataGridView1_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGridView1.DataBindingComplete
        ' The grid selects its first row on binding; nothing is picked until a row is clicked.
        DataGridView1.ClearSelection()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub

        ' ID is set first, so Save and Delete act on this row until ClearText resets it.
        ID = CInt(DataGridView1("colID", e.RowIndex).Value.ToString)
        txtUserName.Text = DataGridView1("colUserName", e.RowIndex).Value.ToString
        txtPassword.Text = DataGridView1("colPassword", e.RowIndex).Value.ToString
    End Sub

    Private Sub ClearText()
        ID = 0
        txtUserName.Text = ""
        txtPassword.Text = ""
        ' With ID back at 0, no row should appear picked.
        DataGridView1.ClearSelection()
        txtUserName.Focus()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If txtUserName.Text.Trim = "" Then
            MessageBox.Show("الرجاء ادخال اسم المستخدم")
            Exit Sub
        End If

        Dim result As Integer = 0

        Try
            ' With no row picked, a new user is inserted even if the name already exists.
            If ID > 0 Then
                result = DoCommand("UPDATE Users SET UserName = ?, Password = ? WHERE ID = ?", Nothing, False, txtUserName.Text.Trim, txtPassword.Text, ID)
            Else
                result = DoCommand("INSERT INTO Users (UserName, Password) VALUES (?, ?)", Nothing, False, txtUserName.Text.Trim, txtPassword.Text)
            End If
        Catch ex As Exception
            result = 0
        End Try

        ' Only one changed row counts as success. The grid is reloaded before clearing so new and
        ' changed names show.
        If result = 1 Then
            FillGrid()
            ClearText()
        Else
            MessageBox.Show("لم يتم حفظ المستخدم   ,  " & result)
        End If

    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ClearText()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' Any database error in this handler ends the click with no message, unlike Save.
        Try
            If MessageBox.Show("هل انت متاكد من الحذف", "", System.Windows.Forms.MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            Dim result As Integer = 0

            ' With ID 0 no row matches, so result is 0 and the failure message shows.
            result = DoCommand("DELETE FROM Users WHERE ID = ?", Nothing, False, ID)

            If result = 1 Then
                FillGrid()
                ClearText()
            Else
                MessageBox.Show("لم يتم الحذف   ,  " & result)
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
