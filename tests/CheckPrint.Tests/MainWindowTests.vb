Imports System.IO

Public Class MainWindowTests
    Inherits FreshDatabase

    ''' <summary>
    ''' Shows the main screen without ShowDialog and lets pending messages run, so its start-up
    ''' loading has finished before a test reads or clicks its controls.
    ''' </summary>
    Friend Shared Function OpenMain() As frmCheck
        Dim main As New frmCheck
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' This overload also fills the number, customer name and value that a cheque save requires.
    ''' </summary>
    Friend Shared Function OpenMain(ByVal no As String, ByVal name As String, ByVal value As String) As frmCheck
        Dim main As frmCheck = OpenMain()
        main.txtChequeNo.Text = no
        main.txtCustomerName.Text = name
        main.txtValue.Text = value
        Return main
    End Function

    <Fact>
    Public Sub StartLoadsBanksTitlesAndDriveId()
        DoCommand("INSERT INTO Banks (BankName) VALUES (?)", Nothing, False, "البنك العربي")
        Dim main As frmCheck = OpenMain()
        ' The first bank item is an empty row, so no bank is chosen by default, and the title and
        ' details boxes start with their default wording.
        Assert.Equal(New String() {"", "البنك العربي"}, main.cmbBanks.Items.Cast(Of DataRowView).Select(Function(r) r("BankName").ToString()).ToArray())
        Assert.Equal("السادة", main.cmbCustTital.Text)
        Assert.Equal("المحترمين", main.cmbCustDetails.Text)
        Assert.NotEqual("", Global.CheckPrint.My.Settings.HDID)
        ' btnPaymentVoucher must be visible in the trial mode that a fresh database starts in.
        Assert.True(main.btnPaymentVoucher.Visible)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheAssemblyInformation()
        Dim main As frmCheck = OpenMain()
        Dim shown As New List(Of String)
        Modals.Run(Sub() main.Button6.PerformClick(),
                   Modals.Look(Sub(f)
                                   Dim about As frmAbout = CType(f, frmAbout)
                                   shown.AddRange({about.Text, about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCompanyName.Text, about.LabelCopyright.Text, about.TextBoxDescription.Text})
                               End Sub))
        Assert.Equal("About CheckPrint", shown(0))
        Assert.Equal("تفقيط وطباعة الشيكات", shown(1))
        Assert.Equal("Version 1.0.0.0", shown(2))
        Assert.Equal("CheckPrint", shown(3))
        Assert.StartsWith("Copyright", shown(4))
        Assert.StartsWith("Prints cheques", shown(5))
    End Sub

    <Fact>
    Public Sub BackupCopiesTheDatabase()
        ' Button1 backs up the database. Its save dialog is answered with a unique temporary path,
        ' and the copy must match the database file byte for byte.
        Dim target As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".melletix")
        Dim main As frmCheck = OpenMain()
        Modals.Run(Sub() main.Button1.PerformClick(), Modals.ChooseFile(target))
        Assert.Equal(File.ReadAllBytes(Path.Combine(Application.StartupPath, "mdb.mdb")), File.ReadAllBytes(target))
        File.Delete(target)
    End Sub
End Class
