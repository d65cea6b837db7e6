Imports System.Management
''' <summary>
''' Checks whether the program is activated by comparing a code kept in settings with one derived
''' from the stored hardware ID through Activation. On load, a matching code is shown and both the
''' input box and the button are locked. The click handler saves the typed code first and then tests
''' it against the same derived value.
''' </summary>
Public Class frmActivation2

    Private Sub frmActivation2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtHDID.Text = My.Settings.HDID
        ' The expected code is recomputed on every check and must match the stored text exactly,
        ' hyphens included.
        If My.Settings.ActCode2 = Activation(My.Settings.HDID) Then
            MsgBox("هذه النسخة مفعلة")
            txtReqID.Text = My.Settings.ActCode2
            txtReqID.ReadOnly = True
            btnActive.Enabled = False
        End If
    End Sub

    Private Sub btnActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActive.Click
        ' The typed text is saved before it is checked, so a wrong code still replaces the stored
        ' one.
        My.Settings.ActCode2 = txtReqID.Text
        If My.Settings.ActCode2 <> Activation(My.Settings.HDID) Then
            MsgBox("لم يتم تفعيل البرنامج")
        Else : MsgBox("تم ادخال كود التفعيل بنجاح")
        End If
    End Sub
    Function Activation(ByVal Activation_Key As String) As String
        Dim X(100) As String
        Dim K1, S1, S2, S3, S4, S5, S6, K2, K3 As String
        Dim S_H1, S_H2, S_H3, S_H4, S_H5, S_H6 As String
        Dim V1, V2, V3, V4, V5, V6 As Long
        K1 = Activation_Key
        ' The key is read in three-character groups; Mid past the end returns an empty string,
        ' which Val turns into 0.
        S1 = Mid(K1, 1, 3)
        S2 = Mid(K1, 4, 3)
        S3 = Mid(K1, 7, 3)
        S4 = Mid(K1, 10, 3)
        S5 = Mid(K1, 13, 3)
        S6 = Mid(K1, 16, 3)
        S_H1 = Mid(K1, 19, 3)
        S_H2 = Mid(K1, 22, 3)
        S_H3 = Mid(K1, 25, 3)
        ' For example, S1 "002" gives 2 squared minus 862, which is -858, and that is written out
        ' as 858.
        V1 = ((Val(S1) ^ 2) - 862)
        V2 = ((Val(S3) * Val(S4)) + 454)
        V3 = ((Val(S2) * Val(S6)) - 455)
        V4 = ((Val(S5) * Val(S6)) + 562)
        V5 = ((Val(S_H2) * Val(S6)) - 235)
        V6 = ((Val(S5) * Val(S_H3)) - 562)
        ' Dropping the signs means a negative result and its positive counterpart give the same
        ' code.
        Activation = (Math.Abs(V1)) & "-" & (Math.Abs(V2)) & "-" & (Math.Abs(V3)) & "-" & (Math.Abs(V4)) & "-" & (Math.Abs(V5)) & "-" & (Math.Abs(V6))
    End Function
End Class
