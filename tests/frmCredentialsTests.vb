''' <summary>
''' Shows frmCredentials so its controls get window handles, then checks its title, logo, button
''' labels, that Cancel disposes the form, and that the unit-name box drops a typed apostrophe.
''' </summary>
Public Class frmCredentialsTests

    <Fact>
    Public Sub OpensWithLogoFieldsAndButtons()
        Using f As New frmCredentials()
            f.Show()
            Assert.Equal("torreNix Account Access", f.Text)
            Assert.NotNull(f.PictureBox1.Image)
            Assert.Equal("Register", f.btnRegister.Text)
            Assert.Equal("Cancel", f.btnCancel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelClosesTheDialog()
        ' No Using here, since clicking Cancel is expected to dispose the form itself.
        Dim f As New frmCredentials()
        f.Show()
        f.btnCancel.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub UnitNameDropsTypedApostrophe()
        Using f As New frmCredentials()
            f.Show()
            Dim wndProc = GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            For Each c As Char In "a'b"
                ' Feeding &H102 (WM_CHAR) straight into TextBox's protected WndProc acts like a
                ' real keystroke, so of "a'b" only "ab" should remain.
                wndProc.Invoke(f.txtUnitName, {Message.Create(f.txtUnitName.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
            Next
            Assert.Equal("ab", f.txtUnitName.Text)
        End Using
    End Sub
End Class
