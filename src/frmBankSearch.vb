''' <summary>
''' Lets the user pick a bank: the grid lists banks whose names contain the typed text, refreshed on
''' load and on Enter, and double-clicking a selected row stores its ID and sets the dialog result
''' to OK.
''' </summary>
Public Class frmBankSearch

    Public ID As Integer

    Private Sub frmBankSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillGrid()
    End Sub

    Private Sub FillGrid()


        Dim strSearch As String = ""
        If txtBankName.Text.Trim <> "" Then
            ' Doubling single quotes keeps names like O'Neil inside the SQL literal; a blank box
            ' adds no filter.
            strSearch = " AND BankName LIKE '%" + txtBankName.Text.Trim.Replace("'", "''") + "%'"
        End If
        Dim dt As New DataTable

        Try
            ' WHERE 1 = 1 lets the optional AND clause be appended directly.
            dt = GetDataFromTable("SELECT ID,BankName FROM Banks WHERE 1 = 1 " + strSearch)

            If dt Is Nothing Then
                Throw New Exception("")
            End If
        Catch ex As Exception
            ' On any failure, including a Nothing table, the grid keeps its previous rows.
            Exit Sub
        End Try

        DataGridView1.DataSource = dt


    End Sub

    Private Sub txtBankName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBankName.KeyDown

        If e.KeyCode = Keys.Enter Then
            FillGrid()


        End If

    End Sub



    Private Sub DataGridView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDoubleClick
        If DataGridView1.RowCount = 0 Then Exit Sub

        For index As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(index).Selected Then
                ID = CInt(DataGridView1("colID", index).Value.ToString)
                Me.DialogResult = Windows.Forms.DialogResult.OK


            End If

        Next
    End Sub
End Class
