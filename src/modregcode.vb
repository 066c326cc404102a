''' <summary>
''' Registration and trial logic of the registration window, recorded under
''' HKEY_CURRENT_USER\Software\&lt;name&gt;.
''' </summary>
Module modregcode
    ''' <summary>
    ''' The key of a request code: a one-way hash of the whole code, as Base64 text.
    ''' </summary>
    Public Function keygenerator(ByVal code As String) As String
        Using sha As SHA256 = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(code)))
        End Using
    End Function

    Private Function KeyPath(ByVal name As String) As String
        Return "HKEY_CURRENT_USER\Software\" & name
    End Function

    Public Sub register(ByVal name As String, ByVal trial As Boolean, ByVal count As String)
        Registry.SetValue(KeyPath(name), "trial", trial.ToString())
        Registry.SetValue(KeyPath(name), "count", count)
    End Sub

    ''' <summary>
    ''' Called on each start: a registered copy goes straight to the main window; on trial, the
    ''' start takes one use, and with none left "Use trial" is disabled.
    ''' </summary>
    Public Sub validate_(ByVal name As String)
        Dim path As String = KeyPath(name)
        If Registry.GetValue(path, "trial", Nothing) Is Nothing Then
            register(name, True, "30")
        End If
        Dim count As Integer = CInt(Registry.GetValue(path, "count", "0"))
        If Not CBool(Registry.GetValue(path, "trial", "True")) Then
            Form1.Visible = True
            Form1.Enabled = True
            Form1.WindowState = FormWindowState.Normal
            Form1.BringToFront()
            ' Hiding inside Load is undone when Show finishes, so hide once the window is up.
            Trial.BeginInvoke(New MethodInvoker(AddressOf Trial.Hide))
        ElseIf count > 0 Then
            count -= 1
            register(name, True, count.ToString())
            Trial.Lbl_daycount.Text = count.ToString()
        Else
            Trial.Lbl_daycount.Text = "0"
            Trial.Button1.Enabled = False
        End If
    End Sub
End Module
