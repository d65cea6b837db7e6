<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivation2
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
        Me.txtHDID = New System.Windows.Forms.TextBox
        Me.txtReqID = New System.Windows.Forms.TextBox
        Me.btnActive = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtHDID
        '
        Me.txtHDID.Location = New System.Drawing.Point(12, 12)
        Me.txtHDID.Name = "txtHDID"
        Me.txtHDID.ReadOnly = True
        Me.txtHDID.Size = New System.Drawing.Size(335, 20)
        Me.txtHDID.TabIndex = 0
        '
        'txtReqID
        '
        Me.txtReqID.Location = New System.Drawing.Point(12, 38)
        Me.txtReqID.Name = "txtReqID"
        Me.txtReqID.Size = New System.Drawing.Size(335, 20)
        Me.txtReqID.TabIndex = 2
        '
        'btnActive
        '
        Me.btnActive.BackgroundImage = My.Resources.Resources.Year_open
        Me.btnActive.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnActive.Location = New System.Drawing.Point(133, 79)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(77, 61)
        Me.btnActive.TabIndex = 1
        Me.btnActive.UseVisualStyleBackColor = True
        '
        'frmActivation2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(359, 147)
        Me.Controls.Add(Me.txtReqID)
        Me.Controls.Add(Me.btnActive)
        Me.Controls.Add(Me.txtHDID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmActivation2"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تاكيد تفعيل البرنامج"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtHDID As System.Windows.Forms.TextBox
    Friend WithEvents btnActive As System.Windows.Forms.Button
    Friend WithEvents txtReqID As System.Windows.Forms.TextBox
End Class
