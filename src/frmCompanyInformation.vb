' Shows and edits one company profile, the CompanyInfo row with ID 1: Load fills the text boxes
' and logo from it, Save writes them back with one UPDATE, and Print previews a report built from
' the same row. The logo lives only in pbLogo.BackgroundImage between these steps. Upload and
' Delete change it there, and Save turns it into PNG bytes through ImageToBytes. Load turns stored
' bytes back into an image through BytesToImage. Save is disabled whenever Load's read fails.
Imports System.Data.OleDb
Public Class frmCompanyInformation
    Private Sub frmCompanyInformation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter moves focus to the next control. KeyPreview lets the form see keys before the text
        ' boxes do.
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmCompanyInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt1 As DataTable
        Try
            dt1 = GetDataFromTable("SELECT * FROM CompanyInfo WHERE ID = 1")
        Catch ex As Exception
            ' If the read fails, the fields stay empty and can't be saved over the stored profile.
            MessageBox.Show(ex.Message)
            btnSave.Enabled = False
            Exit Sub
        End Try
        ' The same form is shown again, so a read that works turns Save back on.
        btnSave.Enabled = True
        ' With no row, the text boxes and logo are left as they are.
        If dt1.Rows.Count > 0 Then
            txtArName.Text = dt1.Rows(0)("ArCompanyName").ToString
            txtEnName.Text = dt1.Rows(0)("EnCompanyName").ToString
            txtArAddress.Text = dt1.Rows(0)("ArCompanyAddress").ToString
            txtEnAddress.Text = dt1.Rows(0)("EnCompanyAddress").ToString
            txtPhone.Text = dt1.Rows(0)("Phone").ToString
            txtFax.Text = dt1.Rows(0)("Fax").ToString
            txtPostBox.Text = dt1.Rows(0)("PostBox").ToString
            txtEmail.Text = dt1.Rows(0)("Email").ToString
            txtWebSite.Text = dt1.Rows(0)("WebSite").ToString
            ' A null Logo column gives an empty string from ToString, so only a stored value is
            ' decoded.
            If dt1.Rows(0)("Logo").ToString <> "" Then
                pbLogo.BackgroundImage = BytesToImage(dt1.Rows(0)("Logo"))
            Else
                pbLogo.BackgroundImage = Nothing
            End If
        End If
    End Sub

    Private Sub btnUploade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUploade.Click
        Dim dlg As New OpenFileDialog
        dlg.Filter = "Image Files (*.bmp, *.jpg, *.png,*.jpeg)|*.bmp;*.jpg;*.png;*.jpeg"
        dlg.Title = "Load Image"
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Image.FromFile keeps the file open until the image is disposed. Copying it into a
            ' new Bitmap lets the Using block release the file.
            Using MyImage As Image = Image.FromFile(dlg.FileName)
                ' The previous logo is disposed only after the picture box holds the new one, so
                ' the box never shows a disposed image.
                Dim OldImage As Image = pbLogo.BackgroundImage
                pbLogo.BackgroundImage = New Bitmap(MyImage)
                If OldImage IsNot Nothing Then OldImage.Dispose()
            End Using
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Clearing the image makes the next Save pass Nothing for the logo.
        pbLogo.BackgroundImage = Nothing
    End Sub


    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim bytImage1() As Byte
        Dim result As Integer = 0
        Try
            If IsNothing(pbLogo.BackgroundImage) = False Then
                bytImage1 = ImageToBytes(pbLogo.BackgroundImage)
            Else
                bytImage1 = Nothing
            End If
            ' Doubling single quotes keeps each value inside its SQL string literal, so it's
            ' becomes it''s. The logo bytes go with the command for the @strImage1 placeholder.
            result = DoCommand("UPDATE CompanyInfo SET ArCompanyName = '" + txtArName.Text.Replace("'", "''") + "', EnCompanyName ='" + txtEnName.Text().Replace("'", "''") + _
                                "', ArCompanyAddress ='" + txtArAddress.Text().Replace("'", "''") + "', EnCompanyAddress= '" + txtEnAddress.Text().Replace("'", "''") + _
                                "',Phone= '" + txtPhone.Text().Replace("'", "''") + "', Fax = '" + txtFax.Text().Replace("'", "''") + "' , PostBox= '" + txtPostBox.Text().Replace("'", "''") + "' , Email= '" + txtEmail.Text().Replace("'", "''") + _
                                "' , WebSite= '" + txtWebSite.Text().Replace("'", "''") + "',Logo = @strImage1 WHERE ID = 1", bytImage1, True)
        Catch ex As Exception
            result = 0
        End Try
        ' Any result other than 1, including the 0 set after an exception, shows the message with
        ' that number.
        If result <> 1 Then
            MessageBox.Show("لم يتم حفظ معلومات الشركة   ,  " & result)
        End If
    End Sub

    Public Function ImageToBytes(ByVal MyImage As Image) As Byte()
        Try
            If Not MyImage Is Nothing Then
                ' Redrawing into a Bitmap of the same size and saving as PNG stores every logo as
                ' PNG, whatever format was loaded.
                Using MyBitMap As New Bitmap(MyImage, MyImage.Width, MyImage.Height), MyStream As New System.IO.MemoryStream
                    MyBitMap.Save(MyStream, System.Drawing.Imaging.ImageFormat.Png)
                    Return MyStream.ToArray
                End Using
            Else
                Return Nothing
            End If
        Catch ex As Exception
            ' A failure is passed on, so that Save doesn't store it as no logo.
            Throw
        End Try
    End Function

    Public Function BytesToImage(ByVal ImageBytes As Byte()) As Image
        Try
            If ImageBytes IsNot DBNull.Value Then
                Dim MyStream As New System.IO.MemoryStream(ImageBytes)
                Dim MyImage As Image
                ' GDI+ needs the stream of an image read from it, so a copy is kept and the stream closed.
                Using StreamImage As Image = Image.FromStream(MyStream)
                    MyImage = New Bitmap(StreamImage)
                End Using
                MyStream.Close()
                Return MyImage
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        End Try

    End Function



    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim dtInfo As DataTable
        Try

            dtInfo = GetDataFromTable("SELECT * FROM CompanyInfo WHERE ID = 1")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' The report reads the row as stored, so edits that were not saved are not printed.
        Dim rptForm As New ReportViewForm()
        rptForm.PrintPreview("CompanyInfo") = dtInfo
        rptForm.ShowDialog()

    End Sub
End Class
