<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheck
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
     Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(Disposing)
        End Try
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheck))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnUsers = New System.Windows.Forms.Button
        Me.btnCustomers = New System.Windows.Forms.Button
        Me.btnBanks = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.btnActivation = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.btnPaymentVoucher = New System.Windows.Forms.Button
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.btnSearch = New System.Windows.Forms.Button
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.btnDelete = New System.Windows.Forms.Button
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.btnSave = New System.Windows.Forms.Button
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.btnReport = New System.Windows.Forms.Button
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.btnPrint = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.cmbBanks = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtChequeNo = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtCustomerName = New System.Windows.Forms.TextBox
        Me.cmbCustTital = New System.Windows.Forms.ComboBox
        Me.cmbCustDetails = New System.Windows.Forms.ComboBox
        Me.btnCustomerSave = New System.Windows.Forms.Button
        Me.btnSearchCustomer = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.dtpCheckDate = New System.Windows.Forms.DateTimePicker
        Me.chkIsDate = New System.Windows.Forms.CheckBox
        Me.chkIsCO = New System.Windows.Forms.CheckBox
        Me.chkIsFirst = New System.Windows.Forms.CheckBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel15.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Image_1
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Cheques_Cashed_at_Cash_Zone_Havant_From_Only_3
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Button4)
        Me.Panel15.Controls.Add(Me.Button3)
        Me.Panel15.Controls.Add(Me.Panel20)
        Me.Panel15.Controls.Add(Me.Panel18)
        Me.Panel15.Controls.Add(Me.Button2)
        Me.Panel15.Controls.Add(Me.Button1)
        Me.Panel15.Controls.Add(Me.btnUsers)
        Me.Panel15.Controls.Add(Me.btnCustomers)
        Me.Panel15.Controls.Add(Me.btnBanks)
        resources.ApplyResources(Me.Panel15, "Panel15")
        Me.Panel15.Name = "Panel15"
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Image = My.Resources.Resources.config
        Me.Button4.Name = "Button4"
        Me.ToolTip1.SetToolTip(Me.Button4, resources.GetString("Button4.ToolTip"))
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Image = My.Resources.Resources.application24
        Me.Button3.Name = "Button3"
        Me.ToolTip1.SetToolTip(Me.Button3, resources.GetString("Button3.ToolTip"))
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        resources.ApplyResources(Me.Panel20, "Panel20")
        Me.Panel20.Name = "Panel20"
        '
        'Panel18
        '
        resources.ApplyResources(Me.Panel18, "Panel18")
        Me.Panel18.Name = "Panel18"
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.new_document_icon
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.ToolTip1.SetToolTip(Me.Button2, resources.GetString("Button2.ToolTip"))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Image = My.Resources.Resources.Download_16x16
        Me.Button1.Name = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, resources.GetString("Button1.ToolTip"))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnUsers
        '
        Me.btnUsers.BackgroundImage = My.Resources.Resources.driver
        resources.ApplyResources(Me.btnUsers, "btnUsers")
        Me.btnUsers.Name = "btnUsers"
        Me.ToolTip1.SetToolTip(Me.btnUsers, resources.GetString("btnUsers.ToolTip"))
        Me.btnUsers.UseVisualStyleBackColor = True
        '
        'btnCustomers
        '
        Me.btnCustomers.BackgroundImage = My.Resources.Resources.supplier1
        resources.ApplyResources(Me.btnCustomers, "btnCustomers")
        Me.btnCustomers.Name = "btnCustomers"
        Me.ToolTip1.SetToolTip(Me.btnCustomers, resources.GetString("btnCustomers.ToolTip"))
        Me.btnCustomers.UseVisualStyleBackColor = True
        '
        'btnBanks
        '
        Me.btnBanks.BackgroundImage = My.Resources.Resources._32_Bank
        resources.ApplyResources(Me.btnBanks, "btnBanks")
        Me.btnBanks.Name = "btnBanks"
        Me.ToolTip1.SetToolTip(Me.btnBanks, resources.GetString("btnBanks.ToolTip"))
        Me.btnBanks.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Panel23)
        Me.Panel7.Controls.Add(Me.Panel19)
        Me.Panel7.Controls.Add(Me.Panel16)
        Me.Panel7.Controls.Add(Me.Button6)
        Me.Panel7.Controls.Add(Me.Panel12)
        Me.Panel7.Controls.Add(Me.btnActivation)
        Me.Panel7.Controls.Add(Me.Panel10)
        Me.Panel7.Controls.Add(Me.btnPaymentVoucher)
        Me.Panel7.Controls.Add(Me.Panel13)
        Me.Panel7.Controls.Add(Me.btnSearch)
        Me.Panel7.Controls.Add(Me.Panel17)
        Me.Panel7.Controls.Add(Me.btnDelete)
        Me.Panel7.Controls.Add(Me.Panel14)
        Me.Panel7.Controls.Add(Me.btnSave)
        Me.Panel7.Controls.Add(Me.Panel11)
        Me.Panel7.Controls.Add(Me.btnReport)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Controls.Add(Me.btnPrint)
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
        '
        'Panel23
        '
        resources.ApplyResources(Me.Panel23, "Panel23")
        Me.Panel23.Name = "Panel23"
        '
        'Panel19
        '
        resources.ApplyResources(Me.Panel19, "Panel19")
        Me.Panel19.Name = "Panel19"
        '
        'Panel16
        '
        resources.ApplyResources(Me.Panel16, "Panel16")
        Me.Panel16.Name = "Panel16"
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.help
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.ToolTip1.SetToolTip(Me.Button6, resources.GetString("Button6.ToolTip"))
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Name = "Panel12"
        '
        'btnActivation
        '
        Me.btnActivation.BackgroundImage = My.Resources.Resources.Year_open
        resources.ApplyResources(Me.btnActivation, "btnActivation")
        Me.btnActivation.Name = "btnActivation"
        Me.ToolTip1.SetToolTip(Me.btnActivation, resources.GetString("btnActivation.ToolTip"))
        Me.btnActivation.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Name = "Panel10"
        '
        'btnPaymentVoucher
        '
        Me.btnPaymentVoucher.BackgroundImage = My.Resources.Resources._1462827892_Money
        resources.ApplyResources(Me.btnPaymentVoucher, "btnPaymentVoucher")
        Me.btnPaymentVoucher.Name = "btnPaymentVoucher"
        Me.ToolTip1.SetToolTip(Me.btnPaymentVoucher, resources.GetString("btnPaymentVoucher.ToolTip"))
        Me.btnPaymentVoucher.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Name = "Panel13"
        '
        'btnSearch
        '
        Me.btnSearch.BackgroundImage = My.Resources.Resources.Fined
        resources.ApplyResources(Me.btnSearch, "btnSearch")
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnSearch, resources.GetString("btnSearch.ToolTip"))
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        resources.ApplyResources(Me.Panel17, "Panel17")
        Me.Panel17.Name = "Panel17"
        '
        'btnDelete
        '
        Me.btnDelete.BackgroundImage = My.Resources.Resources.Cancel
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.Name = "btnDelete"
        Me.ToolTip1.SetToolTip(Me.btnDelete, resources.GetString("btnDelete.ToolTip"))
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.Name = "Panel14"
        '
        'btnSave
        '
        Me.btnSave.BackgroundImage = My.Resources.Resources.Save
        resources.ApplyResources(Me.btnSave, "btnSave")
        Me.btnSave.Name = "btnSave"
        Me.ToolTip1.SetToolTip(Me.btnSave, resources.GetString("btnSave.ToolTip"))
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Name = "Panel11"
        '
        'btnReport
        '
        resources.ApplyResources(Me.btnReport, "btnReport")
        Me.btnReport.Name = "btnReport"
        Me.ToolTip1.SetToolTip(Me.btnReport, resources.GetString("btnReport.ToolTip"))
        Me.btnReport.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Name = "Panel8"
        '
        'btnPrint
        '
        Me.btnPrint.BackgroundImage = My.Resources.Resources.PrintReport
        resources.ApplyResources(Me.btnPrint, "btnPrint")
        Me.btnPrint.Name = "btnPrint"
        Me.ToolTip1.SetToolTip(Me.btnPrint, resources.GetString("btnPrint.ToolTip"))
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.cmbBanks)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.txtChequeNo)
        Me.Panel6.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'cmbBanks
        '
        Me.cmbBanks.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbBanks.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        resources.ApplyResources(Me.cmbBanks, "cmbBanks")
        Me.cmbBanks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBanks.FormattingEnabled = True
        Me.cmbBanks.Name = "cmbBanks"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'txtChequeNo
        '
        resources.ApplyResources(Me.txtChequeNo, "txtChequeNo")
        Me.txtChequeNo.Name = "txtChequeNo"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.txtDescription)
        Me.Panel5.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'txtDescription
        '
        resources.ApplyResources(Me.txtDescription, "txtDescription")
        Me.txtDescription.Name = "txtDescription"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txtValue)
        Me.Panel4.Controls.Add(Me.Label2)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'txtValue
        '
        resources.ApplyResources(Me.txtValue, "txtValue")
        Me.txtValue.Name = "txtValue"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtCustomerName)
        Me.Panel3.Controls.Add(Me.cmbCustTital)
        Me.Panel3.Controls.Add(Me.cmbCustDetails)
        Me.Panel3.Controls.Add(Me.btnCustomerSave)
        Me.Panel3.Controls.Add(Me.btnSearchCustomer)
        Me.Panel3.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'txtCustomerName
        '
        resources.ApplyResources(Me.txtCustomerName, "txtCustomerName")
        Me.txtCustomerName.Name = "txtCustomerName"
        '
        'cmbCustTital
        '
        Me.cmbCustTital.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbCustTital.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        resources.ApplyResources(Me.cmbCustTital, "cmbCustTital")
        Me.cmbCustTital.FormattingEnabled = True
        Me.cmbCustTital.Name = "cmbCustTital"
        '
        'cmbCustDetails
        '
        Me.cmbCustDetails.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbCustDetails.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        resources.ApplyResources(Me.cmbCustDetails, "cmbCustDetails")
        Me.cmbCustDetails.FormattingEnabled = True
        Me.cmbCustDetails.Name = "cmbCustDetails"
        '
        'btnCustomerSave
        '
        Me.btnCustomerSave.BackgroundImage = My.Resources.Resources.Save
        resources.ApplyResources(Me.btnCustomerSave, "btnCustomerSave")
        Me.btnCustomerSave.Name = "btnCustomerSave"
        Me.btnCustomerSave.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnCustomerSave, resources.GetString("btnCustomerSave.ToolTip"))
        Me.btnCustomerSave.UseVisualStyleBackColor = True
        '
        'btnSearchCustomer
        '
        Me.btnSearchCustomer.BackgroundImage = My.Resources.Resources.Fined
        resources.ApplyResources(Me.btnSearchCustomer, "btnSearchCustomer")
        Me.btnSearchCustomer.Name = "btnSearchCustomer"
        Me.btnSearchCustomer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnSearchCustomer, resources.GetString("btnSearchCustomer.ToolTip"))
        Me.btnSearchCustomer.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.dtpCheckDate)
        Me.Panel2.Controls.Add(Me.chkIsDate)
        Me.Panel2.Controls.Add(Me.chkIsCO)
        Me.Panel2.Controls.Add(Me.chkIsFirst)
        Me.Panel2.Controls.Add(Me.Panel9)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'dtpCheckDate
        '
        resources.ApplyResources(Me.dtpCheckDate, "dtpCheckDate")
        Me.dtpCheckDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCheckDate.Name = "dtpCheckDate"
        Me.dtpCheckDate.TabStop = False
        '
        'chkIsDate
        '
        resources.ApplyResources(Me.chkIsDate, "chkIsDate")
        Me.chkIsDate.Name = "chkIsDate"
        Me.chkIsDate.TabStop = False
        Me.chkIsDate.UseVisualStyleBackColor = True
        '
        'chkIsCO
        '
        resources.ApplyResources(Me.chkIsCO, "chkIsCO")
        Me.chkIsCO.Name = "chkIsCO"
        Me.chkIsCO.TabStop = False
        Me.chkIsCO.UseVisualStyleBackColor = True
        '
        'chkIsFirst
        '
        resources.ApplyResources(Me.chkIsFirst, "chkIsFirst")
        Me.chkIsFirst.Name = "chkIsFirst"
        Me.chkIsFirst.TabStop = False
        Me.chkIsFirst.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Name = "Panel9"
        '
        'frmCheck
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCheck"
        Me.ShowIcon = False
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpCheckDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkIsDate As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsCO As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsFirst As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents btnActivation As System.Windows.Forms.Button
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtChequeNo As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents cmbCustDetails As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCustTital As System.Windows.Forms.ComboBox
    Friend WithEvents btnCustomerSave As System.Windows.Forms.Button
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents btnSearchCustomer As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents btnPaymentVoucher As System.Windows.Forms.Button
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents btnBanks As System.Windows.Forms.Button
    Friend WithEvents btnUsers As System.Windows.Forms.Button
    Friend WithEvents btnCustomers As System.Windows.Forms.Button
    Friend WithEvents cmbBanks As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
#End Region 

End Class
