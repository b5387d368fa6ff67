''' <summary>
''' Keeps Form1 disabled while this form is open and re-enables it as this form closes.
''' </summary>
Public Class FormAbout

    Private Sub FormAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.Enabled = False
    End Sub

    Private Sub FormAbout_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closing
        Form1.Enabled = True
    End Sub

End Class
