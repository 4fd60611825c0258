''' <summary>
''' Asks for the registration details and the activation code given for this device's software
''' code. Only a code that issCheckActivationCode accepts is stored, under the same settings that
''' issIsValidated reads.
''' </summary>
Public Class frmRegistration

    Private Sub frmRegistration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtName.Text = issGetSetting("RegName")
        txtEmail.Text = issGetSetting("RegEmail")
        txtDate.Text = ez(issGetSetting("RegDate"), Format(Now, "Short Date"))
        txtCode.Text = issGetSetting("ACode")
        ' The software code is the one stored at registration, or this device's own.
        lblCode.Text = ez(issGetSetting("RegCode"), issGenerateUniqueString())
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' issIsValidated needs every value, so none may be blank.
        If txtName.Text = "" Or txtEmail.Text = "" Or txtDate.Text = "" Or txtCode.Text = "" Or lblCode.Text = "" Then
            MessageBox.Show("Name, Email Address, Date and Activation Code are all required.")
        ElseIf issCheckActivationCode(txtCode.Text, txtEmail.Text, txtName.Text, txtDate.Text, lblCode.Text) Then
            issSetSetting("RegName", txtName.Text)
            issSetSetting("RegEmail", txtEmail.Text)
            issSetSetting("RegDate", txtDate.Text)
            issSetSetting("RegCode", lblCode.Text)
            issSetSetting("ACode", txtCode.Text)
            Me.Close()
        Else
            MessageBox.Show("Invalid activation code.")
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Me.Close()
    End Sub
End Class
