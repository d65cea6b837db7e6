<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.chkShowConfirmationMsg = New System.Windows.Forms.CheckBox
        Me.chkDirectPrint = New System.Windows.Forms.CheckBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.btnSave = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.chkPrintFromCheck = New System.Windows.Forms.CheckBox
        Me.chkIsAutoPayedNo = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtPaymentNo = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel1.Size = New System.Drawing.Size(368, 129)
        Me.Panel1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.chkShowConfirmationMsg)
        Me.Panel4.Controls.Add(Me.chkDirectPrint)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(10, 60)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(348, 25)
        Me.Panel4.TabIndex = 14
        '
        'chkShowConfirmationMsg
        '
        Me.chkShowConfirmationMsg.AutoSize = True
        Me.chkShowConfirmationMsg.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkShowConfirmationMsg.Location = New System.Drawing.Point(60, 0)
        Me.chkShowConfirmationMsg.Name = "chkShowConfirmationMsg"
        Me.chkShowConfirmationMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkShowConfirmationMsg.Size = New System.Drawing.Size(141, 25)
        Me.chkShowConfirmationMsg.TabIndex = 2
        Me.chkShowConfirmationMsg.Text = "اظهار رسالة تنبيه للطباعة"
        Me.chkShowConfirmationMsg.UseVisualStyleBackColor = True
        '
        'chkDirectPrint
        '
        Me.chkDirectPrint.AutoSize = True
        Me.chkDirectPrint.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkDirectPrint.Location = New System.Drawing.Point(201, 0)
        Me.chkDirectPrint.Name = "chkDirectPrint"
        Me.chkDirectPrint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkDirectPrint.Size = New System.Drawing.Size(147, 25)
        Me.chkDirectPrint.TabIndex = 2
        Me.chkDirectPrint.Text = "طباعة سند الصرف مباشرة"
        Me.chkDirectPrint.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.btnSave)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel15.Location = New System.Drawing.Point(10, 94)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(348, 25)
        Me.Panel15.TabIndex = 13
        '
        'btnSave
        '
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.Location = New System.Drawing.Point(273, 0)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 25)
        Me.btnSave.TabIndex = 24
        Me.btnSave.Text = "حفظ"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.chkPrintFromCheck)
        Me.Panel3.Controls.Add(Me.chkIsAutoPayedNo)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(10, 35)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(348, 25)
        Me.Panel3.TabIndex = 1
        '
        'chkPrintFromCheck
        '
        Me.chkPrintFromCheck.AutoSize = True
        Me.chkPrintFromCheck.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkPrintFromCheck.Location = New System.Drawing.Point(138, 0)
        Me.chkPrintFromCheck.Name = "chkPrintFromCheck"
        Me.chkPrintFromCheck.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPrintFromCheck.Size = New System.Drawing.Size(102, 25)
        Me.chkPrintFromCheck.TabIndex = 1
        Me.chkPrintFromCheck.Text = "طباعة مع الشيك"
        Me.chkPrintFromCheck.UseVisualStyleBackColor = True
        '
        'chkIsAutoPayedNo
        '
        Me.chkIsAutoPayedNo.AutoSize = True
        Me.chkIsAutoPayedNo.Dock = System.Windows.Forms.DockStyle.Right
        Me.chkIsAutoPayedNo.Location = New System.Drawing.Point(240, 0)
        Me.chkIsAutoPayedNo.Name = "chkIsAutoPayedNo"
        Me.chkIsAutoPayedNo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkIsAutoPayedNo.Size = New System.Drawing.Size(108, 25)
        Me.chkIsAutoPayedNo.TabIndex = 0
        Me.chkIsAutoPayedNo.Text = "رقم الصرف آلــــي"
        Me.chkIsAutoPayedNo.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtPaymentNo)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(10, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(348, 25)
        Me.Panel2.TabIndex = 0
        '
        'txtPaymentNo
        '
        Me.txtPaymentNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPaymentNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPaymentNo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaymentNo.Location = New System.Drawing.Point(0, 0)
        Me.txtPaymentNo.Name = "txtPaymentNo"
        Me.txtPaymentNo.Size = New System.Drawing.Size(245, 23)
        Me.txtPaymentNo.TabIndex = 1
        Me.txtPaymentNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(245, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(103, 25)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "رقم الصرف يبدا"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 129)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmSettings"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اعدادات"
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtPaymentNo As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents chkShowConfirmationMsg As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintFromCheck As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsAutoPayedNo As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents chkDirectPrint As System.Windows.Forms.CheckBox
End Class
