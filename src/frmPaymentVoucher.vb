Imports System.Globalization

''' <summary>
''' Records a payment voucher. The user enters or looks up a customer, types an amount that is
''' spelled in Arabic words as it is typed, and adds cash or cheque details. The constructor fills
''' the title, details and bank lists. Load reads the Settings row for the print mode and, when
''' numbering is automatic, the next voucher number. btnSave_Click inserts the row and then calls
''' PrintVoucher, which relies on IsDirectPrint as set by Load. Database errors are swallowed,
''' leaving lists empty or defaults in place.
''' </summary>
Public Class frmPaymentVoucher

    ''' <summary>
    ''' Load sets this from Settings. It stays False until then, so a failed settings read leaves
    ''' printing in preview mode.
    ''' </summary>
    Private IsDirectPrint As Boolean

    Sub New()
        InitializeComponent()

        ' The lists are filled here so that the values a caller sets before ShowDialog stay shown.
        FillCombo()
        ' The blank first entry lets no bank be chosen and gives SelectedIndex 0 a target even
        ' when the query fails.
        cmbBank.Items.Add("")
        Try
            Dim DtBanks As DataTable = GetDataFromTable("SELECT BankName FROM Banks")
            For Each dr As DataRow In DtBanks.Rows
                cmbBank.Items.Add(dr.Item("BankName").ToString)
            Next
        Catch ex As Exception

        End Try
        cmbBank.SelectedIndex = 0
        ' Save treats only index 1 as a cheque, so this default leaves the bank and cheque fields
        ' out of the saved row.
        cmbPayType.SelectedIndex = 0
    End Sub

    Private Sub frmPaymentVoucher_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter acts as Tab and moves to the next control in tab order.
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmPaymentVoucher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first entry is picked only when the caller set no text before showing the form.
        If cmbCustTital.Text = "" AndAlso cmbCustTital.Items.Count > 0 Then cmbCustTital.SelectedIndex = 0
        If cmbCustDetails.Text = "" AndAlso cmbCustDetails.Items.Count > 0 Then cmbCustDetails.SelectedIndex = 0

        Try
            Dim DT As DataTable = GetDataFromTable("SELECT * FROM Settings WHERE ID = 1")
            ' Settings are read through their text, so CBool accepts True/False or numeric text. A
            ' missing row throws into the empty Catch, which leaves numbering manual.
            IsDirectPrint = CBool(DT.Rows(0).Item("DirectPrint").ToString)
            If CBool(DT.Rows(0).Item("IsAutoPayedNo").ToString) Then
                ' The next number follows the last voucher's, but never goes below PayedNoStart.
                Dim PayedNo As Long = CLng(Val(DT.Rows(0).Item("PayedNoStart").ToString))
                Dim DtMax As DataTable = GetDataFromTable("SELECT Max(PayedNo) AS MaxNo FROM PaymentVoucher")
                ' An empty MaxNo means there are no vouchers yet. With a start of 100, a maximum
                ' of 57 keeps 100 and a maximum of 120 gives 121.
                If DtMax.Rows(0).Item("MaxNo").ToString <> "" AndAlso CLng(DtMax.Rows(0).Item("MaxNo")) >= PayedNo Then
                    PayedNo = CLng(DtMax.Rows(0).Item("MaxNo")) + 1
                End If
                txtPayedNo.Text = PayedNo.ToString
                ' The automatic number is made read-only and is skipped by Tab.
                txtPayedNo.ReadOnly = True
                txtPayedNo.TabStop = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FillCombo()
        ' The current texts are kept and put back after the refill, so values set earlier survive
        ' it.
        Dim Tital As String = cmbCustTital.Text
        Dim Details As String = cmbCustDetails.Text
        Try
            Dim dt As DataTable = GetDataFromTable("SELECT DISTINCT Titles FROM Customer")
            cmbCustTital.Items.Clear()
            For Each dr As DataRow In dt.Rows
                cmbCustTital.Items.Add(dr.Item("Titles").ToString)
            Next

            dt = GetDataFromTable("SELECT DISTINCT Details FROM Customer")
            cmbCustDetails.Items.Clear()
            For Each dr As DataRow In dt.Rows
                cmbCustDetails.Items.Add(dr.Item("Details").ToString)
            Next
        Catch ex As Exception

        End Try
        If Tital <> "" Then cmbCustTital.Text = Tital
        If Details <> "" Then cmbCustDetails.Text = Details
    End Sub

    Private Sub txtAmmount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAmmount.KeyPress
        ' Only digits, a single dot and Backspace get through. Paste is not filtered, so a text
        ' that doesn't parse makes Decimal.Parse in btnSave_Click throw, and that is reported as
        ' not saved.
        If (e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "." And e.KeyChar <> CChar(vbBack) Then
            e.KeyChar = ""
        ElseIf e.KeyChar = "." And txtAmmount.Text.IndexOf(".") <> -1 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub txtAmmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmmount.TextChanged
        If txtAmmount.Text.Trim = "" Then
            lblTafqeetText.Text = ""
        Else
            ' Val reads the leading number and ignores what follows. For example, 1.25 is shown as
            ' one dinar and 250 fils in words.
            lblTafqeetText.Text = (New clsConversion).Horof(Val(txtAmmount.Text))
        End If
    End Sub

    Private Sub btnCustomerSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomerSave.Click
        If txtCustomerName.Text.Trim = "" Then
            MessageBox.Show("الرجاء ادخال الاسم")
            txtCustomerName.Focus()
            Exit Sub
        End If

        Dim RowsEffectedCount As Integer
        Try
            ' An existing name only asks for confirmation. Answering Yes inserts a second row with
            ' the same name.
            Dim Dt As DataTable = GetDataFromTable("SELECT * FROM Customer WHERE CustName = ?", txtCustomerName.Text.Trim)
            If Dt.Rows.Count > 0 Then
                If MessageBox.Show("اسم العميل مكرر هل تريد الاستمرار بالحفظ", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If
            ' Nothing and False mean no image parameter is bound. Only the name, title and details
            ' go in.
            RowsEffectedCount = DoCommand("INSERT INTO Customer (CustName, Titles, Details) VALUES (?, ?, ?)", Nothing, False, _
                                          txtCustomerName.Text.Trim, cmbCustTital.Text, cmbCustDetails.Text)
        Catch ex As Exception
            RowsEffectedCount = 0
        End Try

        If RowsEffectedCount = 1 Then
            MessageBox.Show("تم حفظ الاسم بنجاح")
            ' The lists are reloaded so a new title or details value appears in them.
            FillCombo()
        Else
            ' A count other than 1, or 0 after an exception, is shown beside the message.
            MessageBox.Show("لم يتم حفظ الاسم   ,  " & RowsEffectedCount)
        End If
    End Sub

    Private Sub btnSearchCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchCustomer.Click
        Dim DlgSearch As New frmCustomerSearch
        If DlgSearch.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim DT As DataTable
            Try
                ' The customer is loaded by the ID the dialog set. A customer that no longer
                ' exists gives no rows and leaves the fields unchanged.
                DT = GetDataFromTable("SELECT * FROM Customer WHERE CustId = ?", DlgSearch.ID)
            Catch ex As Exception
                Exit Sub
            End Try

            If DT.Rows.Count > 0 Then
                txtCustomerName.Text = DT.Rows(0).Item("CustName").ToString
                cmbCustTital.Text = DT.Rows(0).Item("Titles").ToString
                cmbCustDetails.Text = DT.Rows(0).Item("Details").ToString
            End If
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If txtCustomerName.Text.Trim = "" Then
            MessageBox.Show("الرجاء ادخال الاسم")
            txtCustomerName.Focus()
            Exit Sub
        End If
        If txtAmmount.Text.Trim = "" Then
            MessageBox.Show("الرجاء ادخال القيمة")
            txtAmmount.Focus()
            Exit Sub
        End If

        ' A cash voucher keeps no bank or cheque details.
        Dim IsCheck As Boolean = cmbPayType.SelectedIndex = 1
        Dim RowsEffectedCount As Integer = 0
        Try
            ' Values bind to the ? placeholders in order, so they must match the column list.
            ' Dates go in as yyyy/MM/dd text. The amount is parsed with the invariant culture, so
            ' "1,000.5" gives 1000.5, and an empty voucher number gives 0 through Val.
            RowsEffectedCount = DoCommand("INSERT INTO PaymentVoucher (PayedNo, PayDate, CustName, Tital, Details, Ammount, TafqeetText, PayType, Bank, CheckNo, CheckDate, Descr) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Nothing, False, _
                CLng(Val(txtPayedNo.Text)), dtpPayDate.Value.ToString("yyyy/MM/dd", CultureInfo.InvariantCulture), _
                txtCustomerName.Text.Trim, cmbCustTital.Text, cmbCustDetails.Text, _
                Decimal.Parse(txtAmmount.Text, NumberStyles.Number, CultureInfo.InvariantCulture), lblTafqeetText.Text, cmbPayType.Text, _
                IIf(IsCheck, cmbBank.Text, ""), IIf(IsCheck, txtCheckNo.Text, ""), _
                IIf(IsCheck, dtpCheckDate.Value.ToString("yyyy/MM/dd", CultureInfo.InvariantCulture), ""), txtDescription.Text)
        Catch ex As Exception
            RowsEffectedCount = 0
        End Try

        If RowsEffectedCount <> 1 Then
            MessageBox.Show("لم يتم حفظ السند   ,  " & RowsEffectedCount)
            Exit Sub
        End If

        ' Printing runs only after a successful insert. The form closes afterwards whether or not
        ' printing worked.
        PrintVoucher()
        Me.Close()
    End Sub

    Private Sub PrintVoucher()
        Dim DT As DataTable
        Try
            ' The row with the highest ID is taken as the voucher just saved.
            DT = GetDataFromTable("SELECT * FROM PaymentVoucher WHERE ID = (SELECT Max(ID) FROM PaymentVoucher)")
        Catch ex As Exception
            Exit Sub
        End Try

        Dim Frm As New ReportViewForm()
        ' Direct mode never shows the viewer form. Preview shows it modally.
        If IsDirectPrint Then
            Frm.DirectPrint("PaymentVoucher") = DT
        Else
            Frm.PrintPreview("PaymentVoucher") = DT
            Frm.ShowDialog()
        End If
    End Sub
End Class
