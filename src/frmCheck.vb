Imports System.Data
Imports System.Data.SqlClient
Imports System.Management
Imports System.IO
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Globalization
Imports System.Threading

''' <summary>
''' Main window for entering, saving, printing, searching and deleting cheque records, which are
''' stored through GetDataFromTable and DoCommand, and for opening the related dialogs (banks,
''' customers, users, settings, payment voucher, reports). The private ID field ties everything
''' together: 0 means the fields hold a new cheque, Save inserts under a fresh ID or updates the
''' loaded one, search loads a row and sets ID, and each reset returns ID to 0. Printing first calls
''' Save(True) and then PrintCheck, which reads the saved row back by ID, so the two calls must stay
''' in that order. Before any write, Save and the print handler compare activation codes in
''' My.Settings against values computed by Activation and Activation2 from the stored drive serial,
''' and they count uses in the NOP and NOP2 settings. Every message is shown in Arabic or English
''' depending on My.Settings.SysLang.
''' </summary>
Public Class frmCheck
    ''' <summary>
    ''' Key of the Cheque row shown in the fields; 0 means the next Save inserts a new row, and any
    ''' other value means Save updates the row with this key and delete removes it.
    ''' </summary>
    Private ID As Integer = 0
    ''' <summary>
    ''' Loaded from the Settings row with ID 1 during Load; when true, a successful print goes on to
    ''' open the payment voucher.
    ''' </summary>
    Private PrintFromCheck As Boolean
    ''' <summary>
    ''' Also loaded from Settings row 1; when true, the user is asked before the voucher opens after
    ''' printing. Both flags stay False if that load fails.
    ''' </summary>
    Private ShowConfirmationMsg As Boolean

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
       
        Dim Frm As New frmAbout

        Frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Closing this form ends the whole application, so it behaves as the main window.
    ''' </summary>
    Private Sub frmCheck_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Enter is turned into a Tab keystroke so that data entry moves from field to field.
    ''' </summary>
    Private Sub frmCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            System.Windows.Forms.SendKeys.Send("{TAB}")

        End If
    End Sub

    Private Sub frmCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim query As New SelectQuery("Win32_bios")
        Dim search As New ManagementObjectSearcher(query)
        Dim info As New ManagementObject

        ' The voucher button and its panel appear only when the IsContainPayment setting is on.
        btnPaymentVoucher.Visible = My.Settings.IsContainPayment
        Panel10.Visible = My.Settings.IsContainPayment

        ' The drive serial is refreshed on every start; both activation checks compare the stored
        ' codes against values derived from this HDID.
        My.Settings.HDID = GetDriveSerialNumber()
        Try
            ' A blank row with ID 0 is inserted at index 0, so SelectedIndex 0 means "no bank".
            ' The reset code in btnSave, btnDelete and Button2 relies on this. If loading fails,
            ' the combo is simply left unbound.
            Dim DtBanks As DataTable = GetDataFromTable("SELECT * FROM Banks")
            Dim dr1 As DataRow
            dr1 = DtBanks.NewRow()
            dr1("BankName") = ""
            dr1("ID") = 0
            DtBanks.Rows.InsertAt(dr1, 0)
            cmbBanks.DataSource = DtBanks
            cmbBanks.DisplayMember = "BankName"
            cmbBanks.ValueMember = "ID"

        Catch ex As Exception

        End Try
      
        FillCombo()
        'update settings
        Try
            Dim DT As DataTable
            ' Reads from the first row of Settings ID 1; the string values are converted to
            ' Boolean by assignment. A missing row throws inside the Try, and the flags keep their
            ' current values.
            DT = GetDataFromTable("SELECT * FROM Settings WHERE ID = 1")
            PrintFromCheck = DT.Rows(0).Item("PrintFromCheck").ToString
            ShowConfirmationMsg = DT.Rows(0).Item("ShowConfirmationMsg").ToString
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnActivation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivation.Click
        Dim Frm As New frmActivation

        Frm.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            'REG FIXING
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\MyTestKey", "Hcprgvs", "0") = "1" Then
                If Not My.Settings.ActCode = Activation(My.Settings.HDID) Then
                    If My.Settings.SysLang = "Ar" Then
                        MsgBox("انتهت صلاحية الفترة التجريبية للبرنامج" & vbCrLf & "يرجى العمل على تفعيل البرنامج من خلال الاتصال على الرقم 0700000000")
                    Else
                        MsgBox("The trial period has expired for the program" & vbCrLf & "Please active the program through call 0700000000")
                    End If
                    Exit Sub
                Else
                    ' Second-stage check, as in Save: NOP2 counts prints until it equals COP2, and
                    ' from then on ActCode2 must match Activation2(HDID) or frmActivation2 is
                    ' shown and printing stops.
                    If My.Settings.NOP2 = My.Settings.COP2 Then
                        If Not My.Settings.ActCode2 = Activation2(My.Settings.HDID) Then
                            Dim listrela1 As New frmActivation2
                            listrela1.ShowDialog()
                            Exit Sub
                        End If
                    Else
                        My.Settings.NOP2 = Val(My.Settings.NOP2) + 1
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception in the registry or settings access abandons the print without a
            ' message.
            Exit Sub
        End Try

        ' Passing True lets Save skip the cheque-number check. Save also sets ID for a new row,
        ' and PrintCheck relies on that ID to read the row back.
        If Save(True) Then
            PrintCheck()
            ' The voucher follows the print only when the payment feature is on and PrintFromCheck
            ' is set; ShowConfirmationMsg adds a Yes/No question first.
            If My.Settings.IsContainPayment Then
                If PrintFromCheck = True Then
                    If ShowConfirmationMsg = True Then
                        If My.Settings.SysLang = "Ar" Then
                            If MessageBox.Show("هل تريد طباعة سند صرف", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                                Exit Sub
                            End If
                        Else
                            If MessageBox.Show("Sure you want to print payment voucher", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                                Exit Sub
                            End If
                        End If
                    End If
                    ' PerformClick reuses the voucher handler, which prefills from the fields
                    ' because ID is now above 0.
                    btnPaymentVoucher.PerformClick()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns one more than the largest Cheque ID. An empty table makes Max return null, which
    ''' reads as "" and yields 1. A failed query or no result row leaves the function returning 0.
    ''' Example: largest ID 41 gives 42.
    ''' </summary>
    Private Function GetMaxID() As Integer
        Dim MaxID As Integer
        Dim Dt As New DataTable

        Try
            Dt = GetDataFromTable("SELECT Max(Cheque.ID) AS MaxID FROM Cheque")
            If Dt Is Nothing Then
                ' Throwing here only jumps to the empty Catch; the Nothing case is handled again
                ' below.
                Throw New Exception("")
            End If
        Catch ex As Exception

        End Try

        If Dt IsNot Nothing Then
            If Dt.Rows.Count > 0 Then
                If Not Dt.Rows(0).Item("MaxID").ToString = "" Then
                    MaxID = CInt(Dt.Rows(0).Item("MaxID")) + 1
                Else
                    MaxID = 1
                End If
            Else
            End If
        Else

        End If

        Return MaxID
    End Function

    Private Sub txtValue_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtValue.KeyPress


        ' Only digits, the decimal point and backspace get through; every other key is blanked out
        ' so it is not inserted.
        If ((e.KeyChar < "0" Or e.KeyChar > "9") And e.KeyChar <> "." And e.KeyChar <> CChar(".") And e.KeyChar <> CChar(vbBack)) Then
            e.KeyChar = ""
        Else
            ' Allows one decimal point: typing "." when the text is already "12.5" is rejected.
            If e.KeyChar = "." And txtValue.Text.IndexOf(".") <> -1 Then
                e.KeyChar = ""
            End If

        End If
    End Sub

    ''' <summary>
    ''' On leaving the field, the amount is normalised to three decimals, e.g. "12.5" becomes
    ''' "12.500". Text that is empty or not numeric becomes "0.000".
    ''' </summary>
    Private Sub txtValue_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValue.Leave
        If Decimal.TryParse(txtValue.Text, Nothing) Then
            txtValue.Text = Convert.ToDouble(txtValue.Text).ToString("0.000")
        Else
            txtValue.Text = "0.000"
        End If
    End Sub

    Private Sub txtValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged

    End Sub

    Private Sub txtChequeNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtChequeNo.KeyPress
        ' The cheque number accepts only digits and backspace.
        If (e.KeyChar < "0" Or e.KeyChar > "9") And (e.KeyChar <> CChar(vbBack)) Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub txtChequeNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChequeNo.TextChanged

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Save(False) requires a cheque number. After success, the fields are cleared and ID is
        ' set back to 0, so the next save inserts a new row.
        If Save(False) Then
            ID = 0
            chkIsCO.Checked = False
            chkIsDate.Checked = False
            chkIsFirst.Checked = False
            dtpCheckDate.Value = Now.Date
            cmbCustDetails.SelectedIndex = 0
            txtCustomerName.Text = ""
            cmbCustTital.SelectedIndex = 0
            txtChequeNo.Text = ""
            txtDescription.Text = ""
            txtValue.Text = ""
            cmbCustDetails.Visible = True
            cmbCustTital.Visible = True
            cmbBanks.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Both customer combos are bound to the same DataTable of distinct Titles and Details pairs.
    ''' They share one binding position, so choosing a title moves the details combo to the same
    ''' row. Called on load and after a customer is added.
    ''' </summary>
    Private Sub FillCombo()
        Try
            Dim dtCustomers As DataTable = GetDataFromTable("SELECT DISTINCT Titles,Details FROM Customer")
            cmbCustTital.DataSource = dtCustomers
            cmbCustTital.DisplayMember = "Titles"
            cmbCustTital.ValueMember = "Titles"

            cmbCustDetails.DataSource = dtCustomers
            cmbCustDetails.DisplayMember = "Details"
            cmbCustDetails.ValueMember = "Details"

            cmbCustTital.SelectedIndex = 0
            cmbCustDetails.SelectedIndex = 0
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PrintCheck()
        Dim DT As New DataTable
        Try
            ' Reads back the row that Save just wrote. If the query fails, the method returns
            ' without showing a preview.
            DT = GetDataFromTable("SELECT * FROM Cheque WHERE ID = " & ID)
            If DT Is Nothing Then
                Throw New Exception("")
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        Dim StrTxt As String = ""

        ' The report and the amount-in-words conversion follow the language: Arabic uses Horof
        ' with CheckReport, and any other language uses ConvertNumberToENG with EnCheckReport. The
        ' words come from the text box rather than the stored amount, and stay empty if the row
        ' was not found.
        If My.Settings.SysLang = "Ar" Then
            If DT.Rows.Count > 0 Then
                StrTxt = (New clsConversion).Horof(txtValue.Text)
            End If
            Dim Frm As New ReportViewForm(True, ID)

            ' Assigning the table through the PrintPreview property hands the report name, the
            ' words and the data to the viewer before it is shown modally.
            Frm.PrintPreview("CheckReport", StrTxt) = DT
            Frm.ShowDialog()
        Else
            If DT.Rows.Count > 0 Then
                StrTxt = (New clsConversion).ConvertNumberToENG(txtValue.Text)
            End If
            Dim Frm As New ReportViewForm(True, ID)
            Frm.PrintPreview("EnCheckReport", StrTxt) = DT
            Frm.ShowDialog()
        End If

    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Dim Frm As New frmChecksReport

        Frm.ShowDialog()
    End Sub


    ''' <summary>
    ''' Derives the expected activation code from a key string. The key is cut into nine 3-character
    ''' pieces starting at positions 1, 4, 7, ... 25, and Val turns each piece into a number. Six
    ''' products or squares with fixed offsets are formed, and their absolute values are joined with
    ''' dashes. Pieces past the end of a short key are empty and count as 0.
    ''' </summary>
    Public Function Activation(ByVal Activation_Key As String) As String
        Dim Km(100) As String
        Dim Km_Vr As String
        Dim B1, B2, B3, B4, B5, B6, B7, B8, B9 As String
        Dim kh7, kmu, kry, kmd, khm, kad, kjm, ldd, amh As Long


        Km_Vr = Activation_Key
        B1 = Mid(Km_Vr, 1, 3)
        B2 = Mid(Km_Vr, 4, 3)
        B3 = Mid(Km_Vr, 7, 3)
        B4 = Mid(Km_Vr, 10, 3)
        B5 = Mid(Km_Vr, 13, 3)
        B6 = Mid(Km_Vr, 16, 3)
        B7 = Mid(Km_Vr, 19, 3)
        B8 = Mid(Km_Vr, 22, 3)
        B9 = Mid(Km_Vr, 25, 3)


        ' Example: a first piece of "030" gives 30^2 - 457 = 443. An empty piece gives |0 - 457| =
        ' 457.
        kh7 = ((Val(B1) ^ 2) - 457)
        kmu = ((Val(B3) * Val(B4)) + 896)
        kry = ((Val(B2) * Val(B6)) - 145)
        kmd = ((Val(B5) * Val(B6)) + 963)
        khm = ((Val(B8) * Val(B6)) - 753)
        kad = ((Val(B5) * Val(B9)) - 951)

        Activation = System.Math.Abs(kh7) & "-" & System.Math.Abs(kmu) & "-" & System.Math.Abs(kry) & "-" & System.Math.Abs(kmd) & "-" & System.Math.Abs(khm) & "-" & System.Math.Abs(kad)
    End Function

    ''' <summary>
    ''' Same scheme as Activation but with different offsets; its result is compared with ActCode2
    ''' for the second-stage check after COP2 uses.
    ''' </summary>
    Public Function Activation2(ByVal Activation_Key As String) As String
        Dim Km(100) As String
        Dim Km_Vr As String
        Dim B1, B2, B3, B4, B5, B6, B7, B8, B9 As String
        Dim kh7, kmu, kry, kmd, khm, kad, kjm, ldd, amh As Long


        Km_Vr = Activation_Key
        B1 = Mid(Km_Vr, 1, 3)
        B2 = Mid(Km_Vr, 4, 3)
        B3 = Mid(Km_Vr, 7, 3)
        B4 = Mid(Km_Vr, 10, 3)
        B5 = Mid(Km_Vr, 13, 3)
        B6 = Mid(Km_Vr, 16, 3)
        B7 = Mid(Km_Vr, 19, 3)
        B8 = Mid(Km_Vr, 22, 3)
        B9 = Mid(Km_Vr, 25, 3)


        kh7 = ((Val(B1) ^ 2) - 862)
        kmu = ((Val(B3) * Val(B4)) + 454)
        kry = ((Val(B2) * Val(B6)) - 455)
        kmd = ((Val(B5) * Val(B6)) + 562)
        khm = ((Val(B8) * Val(B6)) - 235)
        kad = ((Val(B5) * Val(B9)) - 562)

        Activation2 = System.Math.Abs(kh7) & "-" & System.Math.Abs(kmu) & "-" & System.Math.Abs(kry) & "-" & System.Math.Abs(kmd) & "-" & System.Math.Abs(khm) & "-" & System.Math.Abs(kad)
    End Function

    Private Sub btnCustomerSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomerSave.Click
        ' A customer needs a name; an empty one stops the save and focuses the field.
        If txtCustomerName.Text = "" Then
            If My.Settings.SysLang = "Ar" Then
                MessageBox.Show("الرجاء ادخال الاسم")
            Else
                MessageBox.Show("Please enter customer name")
            End If

            txtCustomerName.Focus()
            Exit Sub
        End If
        Try
            Dim RowsEffectedCount As Integer
            Dim Dt As DataTable
            Try
                ' The duplicate check looks up the trimmed name and asks whether to go on;
                ' answering No leaves without saving.
                Dt = GetDataFromTable("SELECT * FROM Customer WHERE CustName = '" & txtCustomerName.Text.Trim.Replace("'", "''") & "'")
                If Dt.Rows.Count > 0 Then
                    If My.Settings.SysLang = "Ar" Then
                        If MessageBox.Show("اسم العميل مكرر هل تريد الاستمرار بالحفظ", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If
                    Else
                        If MessageBox.Show("Customer name duplicate Do you want to continue save", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                            Exit Sub
                        End If
                    End If
                End If
                ' Quotes are doubled so names with apostrophes fit the SQL literal. Title and
                ' details take the combo text, so values not yet in the list are saved as typed.
                RowsEffectedCount = DoCommand("INSERT INTO Customer ( CustName, Titles, Details) VALUES ('" & txtCustomerName.Text.Replace("'", "''") & "' , '" & _
                    cmbCustTital.Text.Replace("'", "''") & "', '" & _
                    cmbCustDetails.Text.Replace("'", "''") & _
                    "'" & ")", Nothing, False _
                    )
            Catch ex As Exception
                ' Any failure in the lookup or insert is reported below as a count of 0.
                RowsEffectedCount = 0
            End Try
           
            ' Success means exactly one row inserted; the combos are then reloaded so the new
            ' title and details pair can be chosen.
            If RowsEffectedCount = 1 Then
                If My.Settings.SysLang = "Ar" Then
                    MessageBox.Show("تم حفظ الاسم بنجاح")
                Else
                    MessageBox.Show("Name has been saved successfully")
                End If
                FillCombo()
            Else
                If My.Settings.SysLang = "Ar" Then
                    MessageBox.Show("لم يتم حفظ الاسم   ,  " & RowsEffectedCount)
                Else
                    MessageBox.Show("It is not saved name   ,  " & RowsEffectedCount)
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click


        Dim DlgSearch As New frmSearch
        ' The search dialog returns the chosen cheque's key in its ID property.
        If DlgSearch.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim DT As New DataTable
            Try
                ' DATEVALUE turns the stored date text (written by Save as yyyy/MM/dd) into a date
                ' value, CheckDate1, for the date picker.
                DT = GetDataFromTable("SELECT *,DATEVALUE(CheckDate) AS CheckDate1 FROM Cheque WHERE ID =" & DlgSearch.ID)
                If DT Is Nothing Then
                    Throw New Exception("")
                End If
            Catch ex As Exception
            End Try

            If DT IsNot Nothing Then
                If DT.Rows.Count > 0 Then
                    ' Setting ID here makes the next Save update this row instead of inserting
                    ' one.
                    ID = DT.Rows(0).Item("ID")
                    chkIsCO.Checked = DT.Rows(0).Item("IsCo")
                    chkIsDate.Checked = DT.Rows(0).Item("IsDate")
                    chkIsFirst.Checked = DT.Rows(0).Item("IsFirstBeneficiary")
                    dtpCheckDate.Value = DT.Rows(0).Item("CheckDate1")
                    txtCustomerName.Text = DT.Rows(0).Item("Customer")
                    txtChequeNo.Text = DT.Rows(0).Item("CheckNo")
                    txtDescription.Text = DT.Rows(0).Item("Descr")
                    txtValue.Text = DT.Rows(0).Item("CheckAmmount")

                    ' Combos are set by text, so a stored title, details or bank that is no longer
                    ' in the list still shows.
                    cmbCustTital.Text = DT.Rows(0).Item("Tital").ToString()
                    cmbCustDetails.Text = DT.Rows(0).Item("Details").ToString
                    cmbBanks.Text = DT.Rows(0).Item("Bank").ToString
                End If

            End If
        End If

    End Sub

    Private Sub btnSearchCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchCustomer.Click
        Dim DlgSearch As New frmCustomerSearch
        ' Fills only the customer fields; ID is untouched, so the loaded cheque stays the one
        ' being edited.
        If DlgSearch.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim DT As New DataTable
            Try
                DT = GetDataFromTable("SELECT * FROM Customer WHERE CustId =" & DlgSearch.ID)
                If DT Is Nothing Then
                    Throw New Exception("")
                End If
            Catch ex As Exception
            End Try

            If DT IsNot Nothing Then
                If DT.Rows.Count > 0 Then
                    txtCustomerName.Text = DT.Rows(0).Item("CustName")
                    cmbCustTital.Text = DT.Rows(0).Item("Titles")
                    cmbCustDetails.Text = DT.Rows(0).Item("Details")
                End If

            End If
        End If
    End Sub

    Private Function Save(ByVal SaveAndPrint As Boolean) As Boolean
        'access chk
        'REG FIXING
        If Not My.Settings.ActCode = Activation(My.Settings.HDID) Then
            If My.Settings.NOP >= My.Settings.COP Then
                If My.Settings.SysLang = "Ar" Then
                    MsgBox("انتهت صلاحية الفترة التجريبية للبرنامج" & vbCrLf & "يرجى العمل على تفعيل البرنامج من خلال الاتصال على الرقم 0700000000")
                Else
                    MsgBox("The trial period has expired for the program" & vbCrLf & "Please active the program through call 0700000000")
                End If
                With My.Computer
                    .Registry.CurrentUser.CreateSubKey("Hcprgvs")
                    .Registry.SetValue("HKEY_CURRENT_USER\MyTestKey", "Hcprgvs", "1")
                End With
                Return False
            End If
        Else
            ' With a valid code, NOP2 is increased on each call until it equals COP2; from then on
            ' ActCode2 must also match or frmActivation2 opens.
            If My.Settings.NOP2 = My.Settings.COP2 Then
                If Not My.Settings.ActCode2 = Activation2(My.Settings.HDID) Then
                    Dim listrela1 As New frmActivation2
                    listrela1.ShowDialog()
                    ' Exit Function returns the Boolean default, False, so callers treat this like
                    ' a failed save.
                    Exit Function
                End If
            Else
                My.Settings.NOP2 = Val(My.Settings.NOP2) + 1
            End If
        End If
        ' The cheque number is required only for a plain save; printing may proceed without one.
        If Not SaveAndPrint AndAlso txtChequeNo.Text = "" Then
            If My.Settings.SysLang = "Ar" Then
                MessageBox.Show("الرجاء ادخال رقم الشيك")
            Else
                MessageBox.Show("Please enter the check number")
            End If
            txtChequeNo.Focus()
            Exit Function
        End If

        If txtCustomerName.Text = "" Then
            If My.Settings.SysLang = "Ar" Then
                MessageBox.Show("الرجاء ادخال الاسم")
            Else
                MessageBox.Show("Please enter customer name")
            End If
            txtCustomerName.Focus()
            Exit Function
        End If
        If txtValue.Text = "" Then
            If My.Settings.SysLang = "Ar" Then
                MessageBox.Show("الرجاء ادخال القيمة")
            Else
                MessageBox.Show("Please enter the value")
            End If
            txtValue.Focus()
            Exit Function
        End If
        Try

            Dim RowsEffectedCount As Integer = 0
            Try
                ' The amount is parsed with the invariant culture and NumberStyles.Number, so
                ' "1,234.500" is accepted and written as 1234.500. Text that cannot be parsed
                ' throws into the Catch below.
                Dim Amount As String = Decimal.Parse(txtValue.Text, NumberStyles.Number, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)
                If ID = 0 Then
                    ' The new key is taken from GetMaxID before the insert and kept in ID for
                    ' PrintCheck and later updates.
                    ID = GetMaxID()
                    ' Text values have quotes doubled, the date is written as yyyy/MM/dd text, and
                    ' the checkboxes are concatenated as True or False.
                    RowsEffectedCount = DoCommand("INSERT INTO Cheque ( ID, CheckNo, CheckDate, Customer, CheckAmmount, Descr, IsCo, IsDate, IsFirstBeneficiary,Tital,Details,Bank) VALUES (" & ID & ", '" & _
                        txtChequeNo.Text.Replace("'", "''") & "' , '" & _
                        dtpCheckDate.Value.ToString("yyyy/MM/dd") & "', '" & _
                        txtCustomerName.Text.Replace("'", "''") & "', " & _
                        Amount & ", '" & _
                        txtDescription.Text.Replace("'", "''") & "' , " & _
                        chkIsCO.Checked & " ," & _
                        chkIsDate.Checked & " ," & _
                        chkIsFirst.Checked & _
                      ",'" & cmbCustTital.Text.Replace("'", "''") & "'" & _
                      ",'" & cmbCustDetails.Text.Replace("'", "''") & "'" & _
                       ",'" & cmbBanks.Text.Replace("'", "''") & "'" & _
                       ")", Nothing, False _
                        )

                Else
                    RowsEffectedCount = DoCommand("UPDATE Cheque SET CheckNo = '" & txtChequeNo.Text.Replace("'", "''") & "',CheckDate ='" & dtpCheckDate.Value.ToString("yyyy/MM/dd") & "', Customer = '" & _
                        txtCustomerName.Text.Replace("'", "''") & "', CheckAmmount = " & _
                        Amount & ", Descr = '" & _
                        txtDescription.Text.Replace("'", "''") & "', IsCo = " & _
                        chkIsCO.Checked & ", IsDate = " & _
                        chkIsDate.Checked & " , IsFirstBeneficiary = " & _
                        chkIsFirst.Checked & _
                        ", Tital = '" & cmbCustTital.Text.Replace("'", "''") & "'" & _
                        ", Details = '" & cmbCustDetails.Text.Replace("'", "''") & "'" & _
                        ",Bank = '" & cmbBanks.Text.Replace("'", "''") & "'" & _
                        " WHERE ID = " & ID, Nothing, False _
                        )

                End If

            Catch ex As Exception
                ' After an exception, ID returns to 0 so the form counts as new again, and the
                ' error text is shown.
                ID = 0
                MsgBox(Err.Description)
                Return False
            End Try

            If RowsEffectedCount = 1 Then
                ' The trial counter grows only on a save that affected exactly one row.
                My.Settings.NOP = My.Settings.NOP + 1
                Return True
            Else
                If My.Settings.SysLang = "Ar" Then
                    MessageBox.Show("لم يتم حفظ الاسم   ,  " & RowsEffectedCount)
                Else
                    MessageBox.Show("It is not saved name   ,  " & RowsEffectedCount)
                End If
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
      


    End Function

    Sub New()
        If My.Settings.SysLang = "Ar" Then
            ' The UI culture must be set before InitializeComponent so that localised form
            ' resources load in that language. "Ar" maps to the invariant culture, and any other
            ' value is used directly as a culture name.
            Thread.CurrentThread.CurrentUICulture = New CultureInfo("")
           
        Else
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(My.Settings.SysLang)
        End If
        InitializeComponent()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If My.Settings.SysLang = "Ar" Then
                If MessageBox.Show("هل انت متاكد من الحذف", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            Else
                If MessageBox.Show("Sure you want to delete", "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If

            Dim strPass As String
            Dim n As Integer = 1

            ' The password prompt repeats until it matches or n reaches 5. n starts at 1 and grows
            ' after each prompt, so there are at most four tries. A correct answer on the fourth
            ' try leaves n at 5 but passes the check below.
            Do Until n = 5 Or strPass = "00123"
                strPass = InputBox("ادخل كلمة المرور ", "كلمة مرور مطلوبة")
                n = n + 1
            Loop

            ' After four wrong entries, an error is shown and End terminates the whole
            ' application.
            If n = 5 And strPass <> "00123" Then
                MsgBox("كلمة المرور التي ادخلتها خاطئة... الرجاء حاول مرة أخرى", MsgBoxStyle.OkOnly, "خطأ في كلمة المرور")
                End
                Me.Show()
            End If

            Dim RowsEffectedCount As Integer = 0
            ' Deletes by the loaded ID through a parameter. With ID 0 nothing matches, the count
            ' is 0, and the "not deleted" message appears.
            RowsEffectedCount = DoCommand("DELETE FROM Cheque WHERE ID = ?", Nothing, False, ID)
            If RowsEffectedCount = 1 Then
                ID = 0
                chkIsCO.Checked = False
                chkIsDate.Checked = False
                chkIsFirst.Checked = False
                dtpCheckDate.Value = Now.Date
                cmbCustDetails.SelectedIndex = 0
                txtCustomerName.Text = ""
                cmbCustTital.SelectedIndex = 0
                cmbBanks.SelectedIndex = 0
                txtChequeNo.Text = ""
                txtDescription.Text = ""
                txtValue.Text = ""
                cmbCustDetails.Visible = True
                cmbCustTital.Visible = True
            Else
                If My.Settings.SysLang = "Ar" Then
                    MessageBox.Show("لم يتم الحذف   ,  " & RowsEffectedCount)
                Else
                    MessageBox.Show("It is not deleted   ,  " & RowsEffectedCount)
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnPaymentVoucher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPaymentVoucher.Click
        ' ID above 0 means a saved cheque is loaded. The voucher is then prefilled from these
        ' fields, and the cheque fields are locked, leaving the description and Save button
        ' editable.
        If ID > 0 Then
            Dim Frm As New frmPaymentVoucher
            Frm.txtAmmount.Text = txtValue.Text
            ' The amount in words always uses the Arabic Horof conversion here, whatever the
            ' language setting.
            Frm.lblTafqeetText.Text = (New clsConversion).Horof(Val(txtValue.Text))
            Frm.txtCustomerName.Text = txtCustomerName.Text
            Frm.cmbCustTital.Text = cmbCustTital.Text
            Frm.cmbCustDetails.Text = cmbCustDetails.Text
            Frm.cmbBank.Text = cmbBanks.Text
            ' Pay type index 1 is preselected and then locked.
            Frm.cmbPayType.SelectedIndex = 1
            Frm.dtpCheckDate.Value = dtpCheckDate.Value
            Frm.txtDescription.Text = txtDescription.Text
            Frm.txtCheckNo.Text = txtChequeNo.Text
            Frm.txtAmmount.Enabled = False
            Frm.txtCustomerName.Enabled = False
            Frm.cmbCustTital.Enabled = False
            Frm.cmbCustDetails.Enabled = False
            Frm.cmbBank.Enabled = False
            Frm.cmbPayType.Enabled = False
            Frm.dtpCheckDate.Enabled = False
            Frm.txtCheckNo.Enabled = False
            Frm.btnCustomerSave.Enabled = False
            Frm.btnSearchCustomer.Enabled = False
            Frm.btnSave.Enabled = True
            Frm.ShowDialog()
        Else
            Dim Frm As New frmPaymentVoucher
            Frm.ShowDialog()
        End If
    End Sub

    Private Sub btnBanks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBanks.Click
        Dim Frm As New frmBanks
        Frm.ShowDialog()
    End Sub

    Private Sub btnUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsers.Click
        Dim Frm As New frmUsers
        Frm.ShowDialog()
    End Sub

    Private Sub btnCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomers.Click
        Dim Frm As New frmCustomers
        Frm.ShowDialog()
    End Sub

    Private Sub cmbBanks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbBanks.SelectedIndexChanged

    End Sub

    Private Sub dtpCheckDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpCheckDate.ValueChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            Dim saveFile As New SaveFileDialog
            saveFile.Filter = "Back Up Databas |*.melletix"


            If saveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Backs up the database by copying mdb.mdb from the program folder to the chosen
                ' file, overwriting it. Only IOException is caught and shown.
                System.IO.File.Copy(Application.StartupPath + "\mdb.mdb", saveFile.FileName, True)
            End If
        Catch ioExp As IOException

            '... Show a message that describes the error
            MsgBox(ioExp.Message, MsgBoxStyle.MsgBoxRight, "")

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Starts a new cheque: ID 0 makes the next save insert. Unlike the resets after saving and
        ' deleting, the customer name, title and details are left as they are.
        ID = 0
        chkIsCO.Checked = False
        chkIsDate.Checked = False
        chkIsFirst.Checked = False
        dtpCheckDate.Value = Now.Date
        txtChequeNo.Text = ""
        txtDescription.Text = ""
        txtValue.Text = ""
        cmbCustDetails.Visible = True
        cmbCustTital.Visible = True
        cmbBanks.SelectedIndex = 0
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Opens the default instance of the company information form modally.
        frmCompanyInformation.ShowDialog()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Opens the default instance of the settings form modally. Changes there reach
        ' PrintFromCheck and ShowConfirmationMsg only on the next Load.
        frmSettings.ShowDialog()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub


End Class
