''' <summary>
''' Drives the cheque screen, frmCheck, through its buttons against a fresh database, and checks
''' both the screen and the Cheque rows that result. Each message box, search window or prompt that
''' a click opens is answered by a Modals instance in the order it appears. Modals.Run also waits
''' until every answer has been used. A Using block only keeps the message texts in Messages. A
''' click that opens a modal window while no Modals is active would wait forever.
''' </summary>
Public Class ChequeTests
    Inherits FreshDatabase

    ''' <summary>
    ''' The first save adds the cheque, and the second save comes after loading it through search,
    ''' so only one row may remain and it must hold the later value: the second save updates rather
    ''' than inserts.
    ''' </summary>
    <Fact>
    Public Sub SaveInsertsThenUpdatesTheLoadedCheque()
        Dim main As frmCheck = MainWindowTests.OpenMain("1001", "أحمد علي", "150.750")
        main.btnSave.PerformClick()
        ' A successful save clears the number box, which is why search has to reload the cheque
        ' before the second save.
        Assert.Equal("", main.txtChequeNo.Text)
        Modals.Run(Sub() main.btnSearch.PerformClick(), Modals.Pick("1001"))
        main.txtValue.Text = "200.000"
        main.btnSave.PerformClick()
        Dim rows As DataTable = GetDataFromTable("SELECT CheckNo, Customer, CheckAmmount FROM Cheque")
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal(200D, rows.Rows(0)("CheckAmmount"))
        ' NOP is expected to read 2 after these two saves, so the update counts like the insert.
        Assert.Equal(2, Global.CheckPrint.My.Settings.NOP)
    End Sub

    ''' <summary>
    ''' Each of the three saves lacks one field: first the number, then the name, then the value.
    ''' Each refusal's message box is answered OK, the messages must come in that order, and no row
    ''' may reach Cheque.
    ''' </summary>
    <Fact>
    Public Sub SaveRefusesAnEmptyNumberNameOrValue()
        Dim main As frmCheck = MainWindowTests.OpenMain("", "أحمد", "5")
        Dim m As New Modals(Modals.Press(DialogResult.OK), Modals.Press(DialogResult.OK), Modals.Press(DialogResult.OK))
        Using m
            main.btnSave.PerformClick()
            main.txtChequeNo.Text = "7"
            main.txtCustomerName.Text = ""
            main.btnSave.PerformClick()
            main.txtCustomerName.Text = "أحمد"
            main.txtValue.Text = ""
            main.btnSave.PerformClick()
        End Using
        Assert.Equal({"الرجاء ادخال رقم الشيك", "الرجاء ادخال الاسم", "الرجاء ادخال القيمة"}, m.Messages.ToArray())
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Cheque"))
    End Sub

    <Fact>
    Public Sub SearchLoadsAChequeIntoTheScreen()
        DoCommand("INSERT INTO Banks (BankName) VALUES ('بنك الاسكان')", Nothing, False)
        ' IsCo 1, IsDate 0 and IsFirstBeneficiary 1 must come back as chkIsCO and chkIsFirst
        ' ticked and chkIsDate clear. The bank row goes in first because cmbBanks is filled from
        ' Banks when the screen opens.
        DoCommand("INSERT INTO Cheque (ID, CheckNo, CheckDate, Customer, CheckAmmount, Descr, IsCo, IsDate, IsFirstBeneficiary, Tital, Details, Bank) VALUES (4, '77', '2026/03/09', 'سامي', 12.5, 'ايجار', 1, 0, 1, 'السادة', 'المحترمين', 'بنك الاسكان')", Nothing, False)
        Dim main As frmCheck = MainWindowTests.OpenMain()
        Modals.Run(Sub() main.btnSearch.PerformClick(), Modals.Pick("77"))
        Assert.Equal({"77", "سامي", "ايجار", "بنك الاسكان"}, {main.txtChequeNo.Text, main.txtCustomerName.Text, main.txtDescription.Text, main.cmbBanks.Text})
        ' The date stored as the text 2026/03/09 must be read back as 9 March 2026.
        Assert.Equal(New Date(2026, 3, 9), main.dtpCheckDate.Value.Date)
        Assert.True(main.chkIsCO.Checked AndAlso main.chkIsFirst.Checked AndAlso Not main.chkIsDate.Checked)
    End Sub

    <Fact>
    Public Sub DeleteAsksThePasswordThenRemovesOnlyTheLoadedCheque()
        Dim main As frmCheck = MainWindowTests.OpenMain("55", "سامي", "10")
        main.btnSave.PerformClick()
        main.txtCustomerName.Text = "خالد"
        main.txtChequeNo.Text = "55"
        main.txtValue.Text = "20"
        ' The second save reuses number 55 with another name, so Cheque holds two rows with one
        ' number, and the delete must remove only the row that search loaded.
        main.btnSave.PerformClick()
        Modals.Run(Sub() main.btnSearch.PerformClick(), Modals.Pick("55"))
        Dim atPrompt As Object = Nothing
        ' One answer serves every window. A window holding a TextBox is the password prompt: the
        ' row count is taken there, then the password is typed and accepted. Any other window is
        ' the confirmation box, answered Yes.
        Dim answer As Action(Of Form) = Sub(f)
                                            If f.Controls.OfType(Of TextBox)().Any() Then
                                                atPrompt = Scalar("SELECT COUNT(*) FROM Cheque")
                                                Modals.Type("00123")(f)
                                            Else
                                                f.DialogResult = DialogResult.Yes
                                            End If
                                        End Sub
        ' A spare answer does no harm here, because a Using block, unlike Modals.Run, does not
        ' check Pending.
        Dim m As New Modals(answer, answer, answer)
        Using m
            main.btnDelete.PerformClick()
        End Using
        Assert.Equal({"هل انت متاكد من الحذف"}, m.Messages.ToArray())
        ' Two rows at the prompt show that nothing is deleted before the password is given.
        Assert.Equal(2L, atPrompt)
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Cheque"))
        Assert.Equal("", main.txtChequeNo.Text)
    End Sub

    <Fact>
    Public Sub NewClearsTheScreenSoTheNextSaveAddsACheque()
        Dim main As frmCheck = MainWindowTests.OpenMain("1", "سامي", "10")
        main.btnSave.PerformClick()
        Modals.Run(Sub() main.btnSearch.PerformClick(), Modals.Pick("1"))
        ' Button2 is the New button; after it, the save must add a second row instead of updating
        ' the cheque that search loaded.
        main.Button2.PerformClick()
        Assert.Equal({"", "", ""}, {main.txtChequeNo.Text, main.txtValue.Text, main.txtDescription.Text})
        main.txtChequeNo.Text = "2"
        main.txtValue.Text = "20"
        main.btnSave.PerformClick()
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM Cheque"))
    End Sub

    <Fact>
    Public Sub CustomerNameIsSavedAndPickedIntoTheCheque()
        Dim main As frmCheck = MainWindowTests.OpenMain()
        main.txtCustomerName.Text = "شركة النور"
        main.cmbCustTital.Text = "الدكتور"
        main.cmbCustDetails.Text = "الموقر"
        ' The first customer save is acknowledged with OK. Saving the same name again raises a
        ' question answered No, so the count below must stay at one.
        Modals.Run(Sub() main.btnCustomerSave.PerformClick(), Modals.Press(DialogResult.OK))
        Modals.Run(Sub() main.btnCustomerSave.PerformClick(), Modals.Press(DialogResult.No))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Customer WHERE CustName = 'شركة النور' AND Titles = 'الدكتور'"))
        Assert.Contains("الدكتور", main.cmbCustTital.Items.Cast(Of DataRowView).Select(Function(r) r("Titles").ToString()))
        main.txtCustomerName.Text = ""
        main.cmbCustTital.SelectedIndex = 0
        ' Searching by part of the name must fill the name and put back the saved title and
        ' details, replacing the title reset just above.
        Modals.Run(Sub() main.btnSearchCustomer.PerformClick(), Modals.Pick("النور"))
        Assert.Equal({"شركة النور", "الدكتور", "الموقر"}, {main.txtCustomerName.Text, main.cmbCustTital.Text, main.cmbCustDetails.Text})
    End Sub

    <Fact>
    Public Sub TrialEndRefusesSaveAndThenPrint()
        Dim main As frmCheck = MainWindowTests.OpenMain("9", "سامي", "10")
        ' Setting NOP equal to COP ends the trial. Save and print must then each refuse with the
        ' trial message, write Hcprgvs under MyTestKey, and store no cheque.
        Global.CheckPrint.My.Settings.NOP = Global.CheckPrint.My.Settings.COP
        Try
            Dim m As New Modals(Modals.Press(DialogResult.OK), Modals.Press(DialogResult.OK))
            Using m
                main.btnSave.PerformClick()
                main.btnPrint.PerformClick()
            End Using
            Assert.Equal(2, m.Messages.Count)
            Assert.All(m.Messages, Sub(text) Assert.StartsWith("انتهت صلاحية الفترة التجريبية للبرنامج", text))
            Assert.Equal("1", Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\MyTestKey", "Hcprgvs", ""))
            Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Cheque"))
        Finally
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("MyTestKey", False)
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Hcprgvs", False)
        End Try
    End Sub
End Class
