''' <summary>
''' Registers the device from the entered username, password and unit name; a non-empty returned
''' GUID is saved under the Security section of the INI file and the form closes, otherwise an error
''' shows and the form stays open.
''' </summary>
Public Class frmCredentials

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Call Me.Close()
    End Sub

    Private Sub btnRegister_Click(sender As Object, e As EventArgs) Handles btnRegister.Click
        Dim GUID As String
        GUID = torreNixCommon.qk_register_api(txtUserName.Text, txtPsw.Text, txtUnitName.Text)
        ' An empty string is the only result treated as failure.
        If GUID = "" Then
            MsgBox("Cannot register the device.  Please check username / password or valid license and try again.")
        Else
            INIAccess.INIWrite(QK_INI_FILE, "Security", "GUID", GUID)
            MsgBox("Registration successful...")
            Call Me.Close()
        End If
    End Sub

    Private Sub txtUnitName_KeyPress(ByVal sender As Object,
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtUnitName.KeyPress
        ' Replacing the typed apostrophe with Chr(0) keeps it out of the unit name.
        If e.KeyChar = "'"c Then e.KeyChar = Chr(0)
    End Sub
End Class
