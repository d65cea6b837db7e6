''' <summary>
''' Loads the single settings row with ID 1 into the form's text box and check boxes, and writes
''' their values back to that row on Save; Enter acts as Tab to move between fields.
''' </summary>
Public Class frmSettings

    Private Sub frmSettings_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Sending a Tab keystroke moves focus to the next control in tab order.
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As DataTable
        Try
            dt = GetDataFromTable("SELECT * FROM Settings WHERE ID = 1")
        Catch ex As Exception
            ' If the read fails, the form keeps its default values and can't save them over the stored ones.
            MessageBox.Show(ex.Message)
            btnSave.Enabled = False
            Exit Sub
        End Try
        ' The same form is shown again, so a read that works turns Save back on.
        btnSave.Enabled = True

        ' With no row for ID 1, the controls keep their designer values.
        If dt.Rows.Count > 0 Then
            txtPaymentNo.Text = dt.Rows(0).Item("PayedNoStart").ToString
            ' CBool accepts the column's text only as a Boolean word or a number, and this
            ' conversion sits outside the Try.
            chkIsAutoPayedNo.Checked = CBool(dt.Rows(0).Item("IsAutoPayedNo").ToString)
            chkPrintFromCheck.Checked = CBool(dt.Rows(0).Item("PrintFromCheck").ToString)
            chkShowConfirmationMsg.Checked = CBool(dt.Rows(0).Item("ShowConfirmationMsg").ToString)
            chkDirectPrint.Checked = CBool(dt.Rows(0).Item("DirectPrint").ToString)
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim rslt As Integer = 0
        Try
            ' Non-numeric payment text makes Long.Parse throw, which lands in the Catch; check box
            ' values are inserted as the words True or False.
            rslt = DoCommand("UPDATE Settings SET PayedNoStart = " & Long.Parse(txtPaymentNo.Text) & ", IsAutoPayedNo =" & chkIsAutoPayedNo.Checked & ", PrintFromCheck =" & chkPrintFromCheck.Checked & ", ShowConfirmationMsg= " & chkShowConfirmationMsg.Checked & ",DirectPrint = " & chkDirectPrint.Checked & " WHERE ID = 1", Nothing, False)
        Catch ex As Exception
            rslt = 0
        End Try

        ' Success means exactly one row changed; a missing ID 1 row or any exception gives 0,
        ' shown in the message.
        If rslt <> 1 Then
            MessageBox.Show("لم يتم حفظ الاعدادات   ,  " & rslt)
        End If
    End Sub

    Private Sub Panel3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint

    End Sub
End Class
