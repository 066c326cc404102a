''' <summary>
''' A trial and registration form that unlocks Form1 when the user enters a valid name and key, and
''' can be dragged by its body. A name is accepted only if it ends in "P1" and the key equals
''' modregcode.keygenerator of that name. On a match, register("EPK", False, "0") runs, this form
''' hides, and Form1 is enabled and brought forward. Closing this form ends the whole application.
''' </summary>
Public Class Trial
    Private Sub btn_Register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Register.Click
        Dim subs As String
        ' This length check also keeps the removal count below from going negative.
        If txt_Name.Text.Length < 2 Then
            Me.ToolStripStatusLabel1.Text = "Name or password is not long enough or not vaild"
            Exit Sub
        Else

            subs = txt_Name.Text
            ' Removing all but the last two characters leaves only the suffix. For example,
            ' "AbcP1" has length 5, so 3 characters are removed and "P1" remains.
            Dim len As Int32 = subs.Length - 2
            subs = subs.Remove(0, len) 'this is used to limit which keys are valid for this version of the software
            If Not subs = "P1" Then
                Me.ToolStripStatusLabel1.Text = "Name or password is not long enough or not vaild"
                Exit Sub
            End If
        End If

        ' These checks only set the status text and do not leave the method, so the key comparison
        ' below still runs.
        If txt_Name.TextLength < 6 Then
            Me.ToolStripStatusLabel1.Text = "Name or password is not long enough or not vaild"
        End If
        If txt_Key.TextLength < 6 Then
            Me.ToolStripStatusLabel1.Text = "Name or password is not long enough or not vaild"
        End If
        ' The key must equal the generator's output for the exact name text typed.
        If txt_Key.Text = modregcode.keygenerator(txt_Name.Text) Then
            ' After a successful registration, Form1 replaces this form as the active window.
            register("EPK", False, "0")
            Me.Visible = False
            Form1.Visible = True
            Form1.Enabled = True
            Form1.BringToFront()
        Else
            Label3.Text = "incorrect key or name!"
        End If
    End Sub
    ''' <summary>
    ''' The form stays on top, and its labels are made transparent over the form background.
    ''' </summary>
    Private Sub Trial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.StartPosition = FormStartPosition.CenterParent
        Me.StatusStrip1.BackColor = Color.FromArgb(150, 224, 224, 224)
        Me.Label6.BackColor = Color.Transparent
        Me.Label1.BackColor = Color.Transparent
        Me.Label2.BackColor = Color.Transparent
        Me.Label3.BackColor = Color.Transparent
        Me.Label4.BackColor = Color.Transparent
        Me.Label5.BackColor = Color.Transparent
        Me.Lbl_daycount.BackColor = Color.Transparent
        Me.LinkLabel1.BackColor = Color.Transparent
        validate_("EPK")
        Me.BringToFront()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("www.vendor.example")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Process.Start("www.vendor.example/buy.aspx")
    End Sub

    ''' <summary>
    ''' Form1 is restored and re-enabled whichever option is checked, and this form is hidden at the
    ''' end.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Options.RadioButton1.Checked = True Then
            Me.Visible = False
        End If
        If Options.RadioButton2.Checked = True Then
            Me.Visible = True
        End If
        Form1.WindowState = FormWindowState.Normal
        Form1.Enabled = True
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Closing this form exits the application rather than just closing the form.
    ''' </summary>
    Private Sub Trial_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

    Private Sub txt_Name_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Name.KeyPress
        Me.ToolStripStatusLabel1.Text = "Remember to check case sensitivity"
    End Sub

    Private Sub txt_Key_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Key.KeyPress
        Me.ToolStripStatusLabel1.Text = "Remember to check case sensitivity"
    End Sub
    ''' <summary>
    ''' This drag state is shared between the MouseDown and MouseMove handlers.
    ''' </summary>
    Dim newPoint As System.Drawing.Point = New System.Drawing.Point
    Dim offsetX As Integer, offsetY As Integer
    Private Sub Trial_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Stores the cursor's screen offset from the form's top-left corner at the moment of the
        ' press.
        offsetX = MousePosition.X - Me.Location.X
        offsetY = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Trial_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Keeps that offset while the left button is held. For example, with the form at
            ' (100,100) and a press at (130,120), the offset is (30,20); moving the cursor to
            ' (200,150) puts the form at (170,130).
            newPoint = MousePosition
            newPoint.X -= offsetX
            newPoint.Y -= offsetY
            Me.Location = newPoint
        End If
    End Sub
End Class
