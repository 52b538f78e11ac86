Module ApplicationHost
    ''' <summary>
    ''' The running main form, set when the application framework creates it.
    ''' </summary>
    Friend MainForm As MainForm

    ReadOnly Property workArea As MainForm
        Get
            Return MainForm
        End Get
    End Property
End Module
