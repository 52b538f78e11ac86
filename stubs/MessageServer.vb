''' <summary>
''' Stand-in for the message server, which this machine cannot reach: it keeps the messages as
''' tab-separated lines (sequence, name, time, text) of messages.txt in the folder the setting
''' MessageServer names (relative to the temporary folder); the sequence counts from 0.
''' </summary>
Friend Module MessageServer
    Private Function Store() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), SettingsModule.Settings.MessageServer)
        Directory.CreateDirectory(folder)
        Return Path.Combine(folder, "messages.txt")
    End Function

    Function Post(ByVal name As String, ByVal text As String) As Long
        SyncLock GetType(MessageServer)
            Dim sequence As Long = If(File.Exists(Store), File.ReadAllLines(Store).Length, 0)
            File.AppendAllText(Store, String.Join(ControlChars.Tab, {CStr(sequence), name, Now.ToString("o"), text.Replace(ControlChars.Tab, " "c).Replace(vbCr, " ").Replace(vbLf, " ")}) & vbLf)
            Return sequence
        End SyncLock
    End Function

    Function Rows() As String()()
        SyncLock GetType(MessageServer)
            If Not File.Exists(Store) Then Return New String()() {}
            Return File.ReadAllLines(Store).Select(Function(l) l.Split(ControlChars.Tab)).ToArray
        End SyncLock
    End Function
End Module
