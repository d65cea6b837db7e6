''' <summary>
''' A picker dialog that lists customers whose name contains the typed text and reloads the list on
''' Enter. A double-click on a row stores that customer's id in ID and closes the dialog with OK, so
''' the caller reads ID only after that result.
''' </summary>
Public Class frmCustomerSearch

    Public ID As Integer

    Private Sub frmCustomerSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillGrid()
    End Sub

    Private Sub FillGrid()
        Dim dt As DataTable

        Try
            ' An empty box matches every customer.
            dt = GetDataFromTable("SELECT CustId,CustName,Phone FROM Customer WHERE CustName LIKE ? ORDER BY CustName", "%" & txtCustName.Text.Trim & "%")
        Catch ex As Exception
            ' When the query fails, the grid keeps its previous rows.
            Exit Sub
        End Try

        DataGridView1.DataSource = dt

    End Sub

    Private Sub txtCustName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustName.KeyDown

        If e.KeyCode = Keys.Enter Then
            FillGrid()
        End If

    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub

        ' Setting DialogResult closes the modal form and makes ShowDialog return OK.
        ID = CInt(DataGridView1("colID", e.RowIndex).Value.ToString)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
