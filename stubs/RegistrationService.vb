''' <summary>
''' Stand-in for the registration (sign-in) service, which is not rebuilt: it records each
''' registration it is sent as a tab-separated line of registrations.txt in the folder the setting
''' RegistrationService names (relative to the temporary folder), and answers that it is registered.
''' </summary>
Friend Module RegistrationService
    Private Function Record() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), SettingsModule.Settings.RegistrationService)
        Directory.CreateDirectory(folder)
        Return Path.Combine(folder, "registrations.txt")
    End Function

    Function Register(ByVal fields() As String) As String
        Dim answer As String = "Registered " & Now.ToString("yyyy-MM-dd HH:mm")
        SyncLock GetType(RegistrationService)
            File.AppendAllText(Record, String.Join(ControlChars.Tab, fields.Select(Function(f) f.Replace(ControlChars.Tab, " "c))) & ControlChars.Tab & answer & vbLf)
        End SyncLock
        Return answer
    End Function

    ''' <summary>
    ''' The fields of the last registration with the answer after them, or Nothing.
    ''' </summary>
    Function LastRegistration() As String()
        If Not File.Exists(Record) Then Return Nothing
        Return File.ReadAllLines(Record).Last.Split(ControlChars.Tab)
    End Function
End Module
