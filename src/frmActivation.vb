Imports System.Management

Public Class frmActivation
    Private Sub frmActivation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Shows the stored hardware ID, which is also the input from which the expected activation
        ' code is derived.
        Me.txtHDID.Text = My.Settings.HDID

        ' The form counts as activated only when the stored code equals the code computed from the
        ' stored hardware ID; the code field is then locked and the button disabled.
        If My.Settings.ActCode = Activation(My.Settings.HDID) Then
            MsgBox("هذه النسخة مفعلة")

            Me.txtReqID.Text = My.Settings.ActCode
            Me.txtReqID.ReadOnly = True
            Me.btnActive.Enabled = False
        End If

    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        ' The typed code is stored in the settings before it is checked, so it stays there even
        ' when the message says activation failed.
        My.Settings.ActCode = Me.txtReqID.Text

        If My.Settings.ActCode <> Activation(My.Settings.HDID) Then
            MsgBox("لم يتم تفعيل البرنامج")
        Else
            MsgBox("تم ادخال كود التفعيل بنجاح")

        End If
    End Sub
    Public Function Activation(ByVal Activation_Key As String) As String

        Dim Al(100) As String
        Dim Product_Code, UserInput, C1, C2, C3, C4, C5, C6, C7, C8, C9 As String
        UserInput = Activation_Key
        ' Cuts the key into three-character chunks; past the end of a short key, Mid yields a
        ' shorter or empty string, which Val reads as 0.
        C1 = Mid(UserInput, 1, 3)
        C2 = Mid(UserInput, 4, 3)
        C3 = Mid(UserInput, 7, 3)
        C4 = Mid(UserInput, 10, 3)
        C5 = Mid(UserInput, 13, 3)
        C6 = Mid(UserInput, 16, 3)
        C7 = Mid(UserInput, 19, 3)
        C8 = Mid(UserInput, 22, 3)
        C9 = Mid(UserInput, 25, 3)

        Dim N1, N2, N3, N4, N5, N6 As Long
        ' For example, a first chunk "012" gives 12^2 - 457 = -313, which is printed as 313.
        N1 = Val(C1) ^ 2 - 457
        N2 = Val(C3) * Val(C4) + 896
        N3 = Val(C2) * Val(C6) - 145
        N4 = Val(C5) * Val(C6) + 963
        N5 = Val(C8) * Val(C6) - 753
        N6 = Val(C5) * Val(C9) - 951
        ' With every chunk "000", the result is "457-896-145-963-753-951".
        Product_Code = Math.Abs(N1) & "-" & Math.Abs(N2) & "-" & Math.Abs(N3) & "-" & Math.Abs(N4) & "-" & Math.Abs(N5) & "-" & Math.Abs(N6)


        Return Product_Code
    End Function

End Class
