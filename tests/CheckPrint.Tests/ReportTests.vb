Imports System.IO

''' <summary>
''' Each test drives the real forms and answers every dialog through Modals, whose handlers the
''' tests list in the order they expect the dialogs to appear; a rendered report is checked as text
''' whose lines read "Field (left, top): value". The base class starts each test from FreshDatabase,
''' so rows that a test changes affect only that test.
''' </summary>
Public Class ReportTests
    Inherits FreshDatabase

    <Fact>
    Public Sub PrintSavesAndPreviewsTheChequeThenAsksForAVoucher()
        ' With PrintFromCheck on, the print button saves the cheque, opens a preview of it, and
        ' then asks whether to print a voucher.
        DoCommand("UPDATE Settings SET PrintFromCheck = 1 WHERE ID = 1", Nothing, False)
        DoCommand("UPDATE ReportOption SET fldLeft = 5000, fldTop = 700 WHERE ID = 3", Nothing, False)
        Dim main As frmCheck = MainWindowTests.OpenMain("12", "أحمد علي", "150.750")
        ' The three boxes bring in the date and underline fields and the first-beneficiary text;
        ' the English test leaves them unchecked and expects those fields to be absent.
        main.chkIsDate.Checked = True
        main.chkIsCO.Checked = True
        main.chkIsFirst.Checked = True
        Dim preview As String = ""
        ' The first handler records the preview text, and the second answers No to the voucher
        ' question, so no voucher form follows.
        Dim m As New Modals(Modals.Look(Sub(f) preview = Modals.Report(f)), Modals.Press(DialogResult.No))
        Using m
            main.btnPrint.PerformClick()
        End Using
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Cheque WHERE CheckNo = '12'"))
        Assert.Contains("CustName1 (5000, 700): أحمد علي", preview)
        ' 150.750 shows as 150.75 in figures, while the words on the next line read the three
        ' decimals as 750 fils.
        Assert.Contains("DecimalAmmount1 (8600, 1300): 150.75", preview)
        Assert.Contains("NumbertText1 (1800, 1900): مائة وخمسون دينار و سبعمائة وخمسون فلس", preview)
        Assert.Contains("IntText1 (9800, 1900): فقط", preview)
        Assert.Contains("CheckDate2 (8600, 400): ", preview)
        Assert.Contains("UnderLine2 (400, 300): //      //", preview)
        Assert.Contains("FirstBeneficiary1 (400, 550): للمستفيد الأول فقط", preview)
        ' The voucher question must be the only message box, which shows the save raised no
        ' warning.
        Assert.Equal({"هل تريد طباعة سند صرف"}, m.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub EnglishModeShowsEnglishTextsMessagesAndCheque()
        ' The language setting is read when the form opens, so it is set before OpenMain.
        Global.CheckPrint.My.Settings.SysLang = "en"
        DoCommand("UPDATE ReportOption SET EnfldLeft = 300 WHERE ID = 6", Nothing, False)
        Dim main As frmCheck = MainWindowTests.OpenMain("", "John", "1250.5")
        Dim preview As String = ""
        ' Saving with an empty cheque number raises the missing-number message, which OK
        ' dismisses; printing still opens a preview after that.
        Dim m As New Modals(Modals.Press(DialogResult.OK), Modals.Look(Sub(f) preview = Modals.Report(f)))
        Using m
            main.btnSave.PerformClick()
            main.btnPrint.PerformClick()
        End Using
        Assert.Equal("Cheque No.", main.Label4.Text)
        Assert.Equal(RightToLeft.No, main.RightToLeft)
        Assert.Equal({"Please enter the check number"}, m.Messages.ToArray())
        ' The .5 in 1250.5 is read as 500 fils, because the amount has three decimal places.
        Assert.Contains("NumbertText1 (300, 1900): One Thousand Two Hundred Fifty Dinars and Five Hundred Fils", preview)
        Assert.Contains("IntText1 (600, 1900): Only", preview)
        Assert.DoesNotContain("CheckDate2", preview)
        Assert.DoesNotContain("UnderLine2", preview)
        Assert.DoesNotContain("A/C Payee Only", preview)
    End Sub

    <Fact>
    Public Sub PositionsArePickedSavedMovedResetAndStandardised()
        ' Here the second dialog handler does all the work inside the report viewer and closes it
        ' itself, so no later dialog is expected.
        Dim main As frmCheck = MainWindowTests.OpenMain("3", "سامي", "10")
        Dim shown As New List(Of String)
        Dim m As New Modals(Sub(f)
                                Dim viewer As ReportViewForm = CType(f, ReportViewForm)
                                ' Item 2 in the field list is the customer name, the field stored
                                ' in ReportOption row 3; its default position 1800,1300 is
                                ' recorded first.
                                viewer.cmdFeildText.SelectedIndex = 2
                                shown.Add(viewer.nudLeft.Value & "," & viewer.nudTop.Value)
                                viewer.nudLeft.Value = 2000
                                ' Save writes 2000 to the database, while the 2500 set next is
                                ' only applied by Refresh, so the preview shows 2500 unsaved.
                                viewer.btnSave.PerformClick()
                                viewer.nudLeft.Value = 2500
                                viewer.btnRefresh.PerformClick()
                                shown.Add(Modals.Report(f))
                                viewer.btnDefualt.PerformClick()
                                shown.Add(Modals.Report(f))
                                viewer.Button1.PerformClick()
                                shown.Add(Modals.Report(f))
                                f.Close()
                            End Sub)
        Using m
            main.btnPrint.PerformClick()
        End Using
        Assert.Equal("1800,1300", shown(0))
        Assert.Contains("CustName1 (2500, 1300): سامي", shown(1))
        Assert.Contains("CustName1 (2000, 1300): سامي", shown(2))
        Assert.Contains("CustName1 (1800, 1300): سامي", shown(3))
        Assert.Equal(1800L, Scalar("SELECT fldLeft FROM ReportOption WHERE ID = 3"))
    End Sub

    <Fact>
    Public Sub ChequesReportFiltersByDatesNameAmountAndBank()
        DoCommand("INSERT INTO Banks (BankName) VALUES ('بنك الاردن')", Nothing, False)
        DoCommand("INSERT INTO Cheque (ID, CheckNo, CheckDate, Customer, CheckAmmount, Bank) VALUES (1, '101', '2026/01/10', 'سامي خالد', 150.75, 'بنك الاردن'), (2, '102', '2026/02/10', 'أحمد', 150, ''), (3, '103', '2026/03/10', 'سامي', 99.5, ''), (4, '', '2026/03/10', 'سامي', 5, '')", Nothing, False)
        Dim main As frmCheck = MainWindowTests.OpenMain()
        Dim listed As New List(Of String)
        ' The first filter sets nothing, which gives the unfiltered list as a baseline.
        Dim filters As New List(Of Action(Of frmChecksReport)) From {
            Sub(r) r.txtCheckValue.Text = "",
            Sub(r)
                r.dtpFromDate.Value = New Date(2026, 2, 1)
                r.dtpFromDate.Checked = True
            End Sub,
            Sub(r)
                r.dtpToDate.Value = New Date(2026, 2, 10)
                r.dtpToDate.Checked = True
            End Sub,
            Sub(r) r.txtCustomerName.Text = "سامي",
            Sub(r) r.txtCheckValue.Text = "150",
            Sub(r) r.txtCheckValue.Text = "150.75",
            Sub(r) r.cmbBanks.SelectedIndex = 1}
        ' The first answer drives the report form; after it come one preview handler per filter,
        ' because each press of Print opens one preview.
        Dim answers As New List(Of Action(Of Form))
        answers.Add(Sub(f)
                        Dim report As frmChecksReport = CType(f, frmChecksReport)
                        For Each filter As Action(Of frmChecksReport) In filters
                            ' Every filter is cleared before the next one is applied, so each list
                            ' reflects a single filter and filters never add up.
                            report.dtpFromDate.Checked = False
                            report.dtpToDate.Checked = False
                            report.txtCustomerName.Text = ""
                            report.txtCheckValue.Text = ""
                            report.cmbBanks.SelectedIndex = 0
                            filter(report)
                            report.btnPrint.PerformClick()
                        Next
                        f.Close()
                    End Sub)
        For Each filter As Action(Of frmChecksReport) In filters
            ' Only numbers in the CheckNo1 column at (200, 0) are taken, joined by spaces in
            ' report order.
            answers.Add(Modals.Look(Sub(f) listed.Add(String.Join(" ", System.Text.RegularExpressions.Regex.Matches(Modals.Report(f), "CheckNo1 \(200, 0\): (\d+)").Cast(Of System.Text.RegularExpressions.Match).Select(Function(x) x.Groups(1).Value)))))
        Next
        Modals.Run(Sub() main.btnReport.PerformClick(), answers.ToArray())
        ' Tracing the filters: from 1 February drops 101; to 10 February keeps 102, dated that
        ' day; "سامي" also matches "سامي خالد"; "150" lists both 150.75 and 150, while "150.75"
        ' lists only 101; bank index 1 is the only bank inserted.
        Assert.Equal({"101 102 103", "102 103", "101 102", "101 103", "101 102", "101", "101"}, listed.ToArray())
    End Sub

    <Fact>
    Public Sub CompanyInformationIsSavedWithItsLogoAndPrinted()
        Dim logo As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
        Using picture As New Drawing.Bitmap(12, 8)
            picture.Save(logo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim main As frmCheck = MainWindowTests.OpenMain()
        Dim printed As String = "", reopened As String = ""
        Modals.Run(Sub() main.Button3.PerformClick(),
                   Sub(f)
                       Dim company As frmCompanyInformation = CType(f, frmCompanyInformation)
                       company.txtArName.Text = "شركة الامل"
                       company.txtEnName.Text = "Hope Co."
                       company.txtPhone.Text = "065"
                       company.btnUploade.PerformClick()
                       company.btnSave.PerformClick()
                       company.btnPrint.PerformClick()
                       company.Close()
                   End Sub, Modals.ChooseFile(logo), Modals.Look(Sub(f) printed = Modals.Report(f)))
        ' A new form instance proves the name, phone and logo were read back from the database and
        ' not kept in memory.
        Modals.Run(Sub() Call New frmCompanyInformation().ShowDialog(),
                   Modals.Look(Sub(f)
                                   Dim company As frmCompanyInformation = CType(f, frmCompanyInformation)
                                   reopened = company.txtArName.Text & "|" & company.txtPhone.Text & "|" & company.pbLogo.BackgroundImage.Width
                               End Sub))
        File.Delete(logo)
        Assert.Equal("شركة الامل|065|12", reopened)
        Assert.Contains("ArCompanyName1 (6000, 200): شركة الامل", printed)
        Assert.Contains("EnCompanyName1 (200, 200): Hope Co.", printed)
    End Sub

    <Fact>
    Public Sub CompanyInformationThatFailsToLoadIsNotSavedOver()
        DoCommand("UPDATE CompanyInfo SET ArCompanyName = 'شركة الامل' WHERE ID = 1", Nothing, False)
        ' With the database away, loading the form fails and a dialog appears; the handler brings
        ' the database back and dismisses it.
        DatabaseAway(True)
        Dim company As New frmCompanyInformation
        Modals.Run(Sub() company.Show(),
                   Sub(f)
                       DatabaseAway(False)
                       f.DialogResult = DialogResult.OK
                   End Sub)
        ' The save happens on a form whose load failed, and the assert shows the stored name was
        ' left as it was.
        company.btnSave.PerformClick()
        Assert.Equal("شركة الامل", Scalar("SELECT ArCompanyName FROM CompanyInfo WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub VoucherFromAChequeIsNumberedAndPreviewed()
        ' The start number is 7, but voucher 9 already exists, so the next number is 10.
        DoCommand("UPDATE Settings SET PayedNoStart = 7 WHERE ID = 1", Nothing, False)
        DoCommand("INSERT INTO PaymentVoucher (PayedNo) VALUES (9)", Nothing, False)
        Dim main As frmCheck = MainWindowTests.OpenMain("31", "سامي", "20.500")
        main.txtDescription.Text = "دفعة"
        Dim state As String = "", preview As String = ""
        ' Cancel declines the voucher question, leaving the cheque saved, so the voucher button
        ' picks up its details.
        Modals.Run(Sub() main.btnPrint.PerformClick(), Modals.Press(DialogResult.Cancel))
        Modals.Run(Sub() main.btnPaymentVoucher.PerformClick(),
                   Sub(f)
                       Dim voucher As frmPaymentVoucher = CType(f, frmPaymentVoucher)
                       state = String.Join("|", voucher.txtPayedNo.Text, voucher.txtAmmount.Text, voucher.txtAmmount.Enabled, voucher.txtCustomerName.Text, voucher.cmbPayType.SelectedIndex, voucher.txtCheckNo.Text, voucher.lblTafqeetText.Text)
                       voucher.btnSave.PerformClick()
                   End Sub, Modals.Look(Sub(f) preview = Modals.Report(f)))
        ' The amount is carried over from the cheque and locked, pay type 1 marks a cheque
        ' payment, and the amount in words is filled in.
        Assert.Equal("10|20.500|False|سامي|1|31|عشرون دينار و خمسمائة فلس", state)
        Assert.Contains("PayedNo1 (8600, 600): 10", preview)
        Assert.Contains("CheckNo1 (4000, 2100): 31", preview)
        Assert.Equal("دفعة", Scalar("SELECT Descr FROM PaymentVoucher WHERE PayedNo = 10"))
    End Sub

    <Fact>
    Public Sub BlankVoucherPrintsDirectlyWhenSetSo()
        ' With automatic numbering off, the number 44 is typed by hand, and direct printing sends
        ' the report to the console, not to a preview.
        DoCommand("UPDATE Settings SET DirectPrint = 1, IsAutoPayedNo = 0 WHERE ID = 1", Nothing, False)
        Dim main As frmCheck = MainWindowTests.OpenMain()
        Dim output As New StringWriter, before As TextWriter = Console.Out
        Console.SetOut(output)
        Try
            Modals.Run(Sub() main.btnPaymentVoucher.PerformClick(),
                       Sub(f)
                           Dim voucher As frmPaymentVoucher = CType(f, frmPaymentVoucher)
                           voucher.txtPayedNo.Text = "44"
                           voucher.txtCustomerName.Text = "خالد"
                           voucher.txtAmmount.Text = "3"
                           voucher.btnSave.PerformClick()
                       End Sub)
        Finally
            ' The console is restored in Finally, so later tests do not write into this captured
            ' output.
            Console.SetOut(before)
        End Try
        Assert.Equal("خالد", Scalar("SELECT CustName FROM PaymentVoucher WHERE PayedNo = 44"))
        Assert.Contains("TafqeetText1 (2000, 1600): ثلاثة دنانير", output.ToString())
    End Sub
End Class
