' Closes itself when Button1 is clicked, and carries a MainForm reference in Config.
Partial Class SimpleDialogForm
    Public Config As MainForm

    Public Sub New()
        InitializeComponent()
        AddHandler Button1.Click, AddressOf Button1_Click
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
