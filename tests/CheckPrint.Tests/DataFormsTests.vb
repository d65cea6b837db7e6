''' <summary>
''' Drives the program's data windows (banks, customers, settings, company information, activation
''' and users) through their buttons as a user would; most are opened from the main screen. A Modals
''' instance answers windows in the order they appear. The first answer usually works the data
''' window itself. The later answers take the message boxes and search windows that this window
''' opens while it is still showing. Two helpers move the database file away in mid-test so that a
''' read fails. They then check that a later save neither writes over another record nor stops
''' working.
''' </summary>
Public Class DataFormsTests
    Inherits FreshDatabase

    ''' <summary>
    ''' Inside the bank window, a save with no name is refused and two banks are added. The first
    ''' bank is found again and given a branch, and the second is found and deleted. One row must
    ''' therefore remain, holding all three fields.
    ''' </summary>
    <Fact>
    Public Sub BanksAreAddedFoundEditedAndDeleted()
        Dim main As frmCheck = MainWindowTests.OpenMain()
        Dim loaded As String = ""
        Dim m As New Modals(Sub(f)
                                Dim banks As frmBanks = CType(f, frmBanks)
                                ' This empty save takes the second answer, OK; each later window
                                ' takes the next answer in turn.
                                banks.btnSave.PerformClick()
                                banks.txtBankName.Text = "بنك الاردن"
                                banks.txtAccountNo.Text = "123"
                                banks.btnSave.PerformClick()
                                banks.txtBankName.Text = "البنك العربي"
                                banks.btnSave.PerformClick()
                                banks.btnSearch.PerformClick()
                                ' The account number read back must be 123, which shows that the
                                ' search loaded the first bank's fields.
                                loaded = banks.txtAccountNo.Text
                                banks.txtBranch.Text = "عمان"
                                banks.btnSave.PerformClick()
                                banks.btnSearch.PerformClick()
                                banks.btnDelete.PerformClick()
                                banks.Close()
                            End Sub,
                            Modals.Press(DialogResult.OK), Modals.Pick("الاردن"), Modals.Pick("العربي"), Modals.Press(DialogResult.Yes))
        Using m
            main.btnBanks.PerformClick()
        End Using
        Assert.Equal("123", loaded)
        Assert.Equal({"الرجاء ادخال اسم البنك", "هل انت متاكد من الحذف"}, m.Messages.ToArray())
        Dim rows As DataTable = GetDataFromTable("SELECT BankName, AccountNo, Branch FROM Banks")
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal({"بنك الاردن", "123", "عمان"}, rows.Rows(0).ItemArray.Select(Function(x) x.ToString()).ToArray())
    End Sub

    ''' <summary>
    ''' Opens a data form, loads the record found by first, picks the one found by second while the
    ''' database is away (its error answered OK), then saves with the database back.
    ''' </summary>
    Private Shared Sub SaveAfterAFailedLoad(ByVal open As Button, ByVal first As String, ByVal second As String, ByVal ParamArray afterwards() As Action(Of Form))
        ' Buttons are looked up by name, so one helper serves both the bank and the customer
        ' windows.
        Dim press As Action(Of Form, String) = Sub(f, name) CType(f.Controls.Find(name, True)(0), Button).PerformClick()
        ' The first answer works the data window: two searches, then the file is put back before
        ' the save. The second answer picks the first record in the first search window.
        Dim answers() As Action(Of Form) = {Sub(f)
                                                press(f, "btnSearch")
                                                press(f, "btnSearch")
                                                DatabaseAway(False)
                                                press(f, "btnSave")
                                                f.Close()
                                            End Sub, Modals.Pick(first),
                                            Sub(f)
                                                Modals.Pick(second)(f)
                                                DatabaseAway(True)
                                            End Sub, Modals.Press(DialogResult.OK)}
        ' Any extra answers come after these four, for windows that only some data windows open on
        ' save.
        Modals.Run(Sub() open.PerformClick(), answers.Concat(afterwards).ToArray())
    End Sub

    <Fact>
    Public Sub ABankThatFailsToLoadIsNotSavedOver()
        DoCommand("INSERT INTO Banks (BankName, AccountNo) VALUES ('بنك الاردن', '1'), ('البنك العربي', '2')", Nothing, False)
        ' If the failed load left the first bank's fields on screen as though the second bank were
        ' loaded, this save would write account 1 over the second bank; its account must stay 2.
        SaveAfterAFailedLoad(MainWindowTests.OpenMain().btnBanks, "الاردن", "العربي")
        Assert.Equal("2", Scalar("SELECT AccountNo FROM Banks WHERE BankName = 'البنك العربي'"))
    End Sub

    <Fact>
    Public Sub BankSearchFiltersByPartOfTheName()
        DoCommand("INSERT INTO Banks (BankName) VALUES ('بنك الاردن'), ('البنك العربي'), ('بنك الاسكان')", Nothing, False)
        Using search As New frmBankSearch
            search.Show()
            Assert.Equal(3, search.DataGridView1.Rows.Count)
            ' The filter matches anywhere in the name: الا occurs in two of the three names, which
            ' leaves two rows.
            search.txtBankName.Text = "الا"
            Modals.Raise(search.txtBankName, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal(2, search.DataGridView1.Rows.Count)
            ' The second row is selected and the first is cleared. The double-click must then
            ' return the selected row's ID, 3, the ID expected for the third bank inserted, rather
            ' than the first row's ID.
            search.DataGridView1.Rows(1).Selected = True
            search.DataGridView1.Rows(0).Selected = False
            Modals.Raise(search.DataGridView1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 30, 0))
            Assert.Equal(3, search.ID)
        End Using
    End Sub

    <Fact>
    Public Sub CustomersAreAddedEditedDeletedAndPrinted()
        Dim main As frmCheck = MainWindowTests.OpenMain()
        Dim printed As String = "", loaded As String = ""
        ' Three saves use the same name. The first adds the customer. The second raises the
        ' duplicate-name question, answered No, and adds nothing. The third answers Yes and adds a
        ' second row with that name.
        Dim m As New Modals(Sub(f)
                                Dim customers As frmCustomers = CType(f, frmCustomers)
                                customers.txtCustName.Text = "سامي"
                                customers.txtPhone.Text = "0790"
                                customers.btnSave.PerformClick()
                                customers.txtCustName.Text = "سامي"
                                customers.btnSave.PerformClick()
                                customers.txtCustName.Text = "سامي"
                                customers.btnSave.PerformClick()
                                ' The search picks the first row matching the name, whose phone
                                ' must read 0790.
                                customers.btnSearch.PerformClick()
                                loaded = customers.txtPhone.Text
                                customers.txtEmail.Text = "s@x.jo"
                                customers.btnSave.PerformClick()
                                ' Printing happens while both customers with that name exist. The
                                ' report must therefore list the name twice, besides the cash
                                ' customer row that the fresh database starts with and the email
                                ' just saved.
                                customers.btnPrint.PerformClick()
                                customers.btnSearch.PerformClick()
                                customers.btnDelete.PerformClick()
                                customers.Close()
                            End Sub,
                            Modals.Press(DialogResult.No), Modals.Press(DialogResult.Yes), Modals.Pick("سامي"),
                            Modals.Look(Sub(f) printed = Modals.Report(f)), Modals.Pick("سامي"), Modals.Press(DialogResult.Yes))
        Using m
            main.btnCustomers.PerformClick()
        End Using
        Assert.Equal({"اسم العميل مكرر هل تريد الاستمرار بالحفظ", "اسم العميل مكرر هل تريد الاستمرار بالحفظ", "هل انت متاكد من الحذف"}, m.Messages.ToArray())
        Assert.Equal("0790", loaded)
        Assert.Contains("CustName1 (200, 0): عميل نقدي", printed)
        Assert.Contains("Email1 (8000, 0): s@x.jo", printed)
        Assert.Equal(2, System.Text.RegularExpressions.Regex.Matches(printed, "CustName1 \(200, 0\): سامي").Count)
        ' After the delete, the cash customer and one of the two namesakes remain.
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM Customer"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Customer WHERE CustName = 'سامي'"))
    End Sub

    <Fact>
    Public Sub ACustomerThatFailsToLoadIsNotSavedOver()
        DoCommand("INSERT INTO Customer (CustName, Phone) VALUES ('سامي', '1'), ('خالد', '2')", Nothing, False)
        ' The extra No answers one more window that the customer window's save opens; the second
        ' customer's phone must stay 2.
        SaveAfterAFailedLoad(MainWindowTests.OpenMain().btnCustomers, "سامي", "خالد", Modals.Press(DialogResult.No))
        Assert.Equal("2", Scalar("SELECT Phone FROM Customer WHERE CustName = 'خالد'"))
    End Sub

    <Fact>
    Public Sub SettingsLoadAndSaveAndRefuseANonNumericNumber()
        ' PayedNoStart is set to 40 before the window opens. The window must show that stored
        ' value, with automatic numbering on as in the fresh database.
        DoCommand("UPDATE Settings SET PayedNoStart = 40 WHERE ID = 1", Nothing, False)
        Dim main As frmCheck = MainWindowTests.OpenMain()
        Dim loaded As String = ""
        Dim m As New Modals(Sub(f)
                                Dim settings As frmSettings = CType(f, frmSettings)
                                loaded = settings.txtPaymentNo.Text & " " & settings.chkIsAutoPayedNo.Checked
                                ' A non-numeric number is refused with one message box, answered
                                ' OK. The second save, with 70, raises none, because Messages must
                                ' hold a single text.
                                settings.txtPaymentNo.Text = "x1"
                                settings.btnSave.PerformClick()
                                settings.txtPaymentNo.Text = "70"
                                settings.chkDirectPrint.Checked = True
                                settings.chkIsAutoPayedNo.Checked = False
                                settings.btnSave.PerformClick()
                                settings.Close()
                            End Sub, Modals.Press(DialogResult.OK))
        Using m
            main.Button4.PerformClick()
        End Using
        Assert.Equal("40 True", loaded)
        Assert.Equal({"لم يتم حفظ الاعدادات   ,  0"}, m.Messages.ToArray())
        Dim row As DataRow = GetDataFromTable("SELECT * FROM Settings WHERE ID = 1").Rows(0)
        ' The three columns must hold what the second save set.
        Assert.Equal({"70", "False", "True"}, {row("PayedNoStart").ToString(), row("IsAutoPayedNo").ToString(), row("DirectPrint").ToString()})
    End Sub

    ''' <summary>
    ''' Opens a form from the main window while the database is away (the form closed, its error
    ''' answered OK), then opens the same form again with the database back, sets a box and saves.
    ''' </summary>
    Private Shared Sub SaveAgainAfterAFailedRead(ByVal open As Button, ByVal box As String, ByVal text As String)
        ' A failed read must not leave the window unable to load or save the next time it opens.
        ' On that second opening, the box and btnSave are found by name so one helper serves both
        ' windows.
        DatabaseAway(True)
        Modals.Run(Sub() open.PerformClick(), Modals.Press(DialogResult.Cancel), Modals.Press(DialogResult.OK))
        DatabaseAway(False)
        Modals.Run(Sub() open.PerformClick(),
                   Sub(f)
                       f.Controls.Find(box, True)(0).Text = text
                       CType(f.Controls.Find("btnSave", True)(0), Button).PerformClick()
                       f.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub SettingsAndCompanyInformationSaveAgainAfterAFailedRead()
        DoCommand("UPDATE Settings SET PayedNoStart = 27 WHERE ID = 1", Nothing, False)
        DoCommand("UPDATE CompanyInfo SET Phone = '065' WHERE ID = 1", Nothing, False)
        Dim main As frmCheck = MainWindowTests.OpenMain()
        ' Button4 opens the settings window and Button3 the company information; each value stored
        ' above is replaced through its window after a failed read.
        SaveAgainAfterAFailedRead(main.Button4, "txtPaymentNo", "28")
        SaveAgainAfterAFailedRead(main.Button3, "txtPhone", "066")
        Assert.Equal("28", Scalar("SELECT PayedNoStart FROM Settings WHERE ID = 1").ToString())
        Assert.Equal("066", Scalar("SELECT Phone FROM CompanyInfo WHERE ID = 1"))
    End Sub

    <Fact>
    Public Sub ActivationShowsTheDriveIdAndRefusesAWrongCode()
        Dim main As frmCheck = MainWindowTests.OpenMain()
        Dim shown As New List(Of String)
        ' One answer works both activation windows. It records the drive id shown, enters a
        ' request code, presses activate and closes the window. Each wrong code is refused with a
        ' message box answered OK.
        Dim enter As Action(Of Form) = Sub(f)
                                           shown.Add(CType(f.Controls.Find("txtHDID", True)(0), TextBox).Text)
                                           CType(f.Controls.Find("txtReqID", True)(0), TextBox).Text = "111-222-333"
                                           CType(f.Controls.Find("btnActive", True)(0), Button).PerformClick()
                                           f.Close()
                                       End Sub
        Dim m As New Modals(enter, Modals.Press(DialogResult.OK), enter, Modals.Press(DialogResult.OK))
        Using m
            main.btnActivation.PerformClick()
            ' The second activation window is shown directly inside the same Using block, so it
            ' takes the third and fourth answers.
            Call New frmActivation2().ShowDialog()
        End Using
        ' Both windows must show the HDID setting, and it must not be empty.
        Assert.Equal({Global.CheckPrint.My.Settings.HDID, Global.CheckPrint.My.Settings.HDID}, shown.ToArray())
        Assert.NotEqual("", shown(0))
        Assert.Equal({"لم يتم تفعيل البرنامج", "لم يتم تفعيل البرنامج"}, m.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub UsersAreAddedEditedAndDeleted()
        Dim main As frmCheck = MainWindowTests.OpenMain()
        Dim loaded As String = ""
        Dim m As New Modals(Sub(f)
                                Dim users As frmUsers = CType(f, frmUsers)
                                ' An empty save is refused, then admin and clerk are added;
                                ' clicking a grid cell loads a user for editing or deleting.
                                users.btnSave.PerformClick()
                                users.txtUserName.Text = "admin"
                                users.txtPassword.Text = "1"
                                users.btnSave.PerformClick()
                                users.txtUserName.Text = "clerk"
                                users.btnSave.PerformClick()
                                ' A cell in row 0 loads admin, whose password is then changed to
                                ' 2. A cell in row 1 then selects clerk, which is deleted after
                                ' the Yes.
                                Modals.Raise(users.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                                loaded = users.txtUserName.Text
                                users.txtPassword.Text = "2"
                                users.btnSave.PerformClick()
                                Modals.Raise(users.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(1, 1))
                                users.btnDelete.PerformClick()
                                users.Close()
                            End Sub, Modals.Press(DialogResult.OK), Modals.Press(DialogResult.Yes))
        Using m
            main.btnUsers.PerformClick()
        End Using
        Assert.Equal("admin", loaded)
        Assert.Equal({"الرجاء ادخال اسم المستخدم", "هل انت متاكد من الحذف"}, m.Messages.ToArray())
        Dim rows As DataTable = GetDataFromTable("SELECT UserName, Password FROM Users")
        Assert.Equal(1, rows.Rows.Count)
        ' Only admin is left, with the edited password.
        Assert.Equal({"admin", "2"}, rows.Rows(0).ItemArray.Select(Function(x) x.ToString()).ToArray())
    End Sub
End Class
