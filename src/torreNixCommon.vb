Module torreNixCommon

    ' The program's settings file, beside its exe.
    Public ReadOnly QK_INI_FILE As String = IO.Path.ChangeExtension(Application.ExecutablePath, ".ini")

    ' Registers this unit with the torreNix account service (My.Settings.torreNixRegisterUrl).
    ' Returns the GUID the service hands this unit, or "" when it refuses or can't be reached.
    Public Function qk_register_api(ByVal UserName As String, ByVal Password As String, ByVal UnitName As String) As String
        Dim fields As New Specialized.NameValueCollection()
        fields.Add("username", UserName)
        fields.Add("password", Password)
        fields.Add("unitname", UnitName)
        Try
            Using client As New Net.WebClient()
                Return Text.Encoding.UTF8.GetString(client.UploadValues(My.Settings.torreNixRegisterUrl, fields)).Trim()
            End Using
        Catch ex As Net.WebException
            Return ""
        End Try
    End Function
End Module
