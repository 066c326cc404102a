''' <summary>
''' On load, disables and minimizes itself, then shows the Trial window.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Enabled = False
        Me.WindowState = FormWindowState.Minimized
        Trial.Show()
    End Sub
End Class
