''' <summary>
''' Each test starts the main window as the application framework does; its Load brings up the
''' registration window. The registry starts empty for the run, and the tests run in file order,
''' the one that spends every use last.
''' </summary>
<TestCaseOrderer("EasyPopupkiller.Tests.InFileOrder", "EasyPopupkiller.Tests")>
Public Class TrialTests
    Private Function Start() As Trial
        ' Showing Form1 runs its Load handler, which disables and minimizes it and then shows the
        ' default Trial instance that is returned here.
        Forms.Form1.Show()
        Return Forms.Trial
    End Function

    ''' <summary>Raises a control's event as a click, key or mouse move on it would.</summary>
    Private Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal e As EventArgs)
        ' The On methods are protected, so a NonPublic instance lookup on the control's runtime
        ' type finds them, and invoking one raises the matching event handlers.
        target.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Private Function Registered() As Boolean
        ' A missing value reads as "True", so a key that was never written counts as unregistered,
        ' the same default validate_ uses.
        Return Not CBool(Registry.GetValue("HKEY_CURRENT_USER\Software\EPK", "trial", "True"))
    End Function

    <Fact>
    Public Sub Start_ShowsTrialOverDisabledMainWindow()
        Dim t As Trial = Start()
        Assert.True(t.Visible)
        Assert.False(Forms.Form1.Enabled)
        Assert.NotNull(t.BackgroundImage)
        ' The label must show the count stored for this start, which is the value validate_ wrote
        ' after taking one use.
        Assert.Equal(Registry.GetValue("HKEY_CURRENT_USER\Software\EPK", "count", ""), t.Lbl_daycount.Text)
        t.Close()
    End Sub

    <Fact>
    Public Sub Register_RejectsShortOrForeignCodesAndWrongKeys()
        Dim t As Trial = Start()
        ' Both codes must be stopped by the status-bar message, leaving Label3 empty.
        For Each code As String In {"P", "ABCDEF"}
            t.ToolStripStatusLabel1.Text = ""
            t.txt_Name.Text = code
            t.btn_Register.PerformClick()
            Assert.Equal("Name or password is not long enough or not vaild", t.ToolStripStatusLabel1.Text)
            Assert.Equal("", t.Label3.Text)
        Next
        ' This code passes the first check, so the key check runs; a wrong key must keep the
        ' registration window up and the copy unregistered.
        t.txt_Name.Text = "ABCDP1"
        t.txt_Key.Text = "wrong key"
        t.btn_Register.PerformClick()
        Assert.Equal("incorrect key or name!", t.Label3.Text)
        Assert.True(t.Visible)
        Assert.False(Forms.Form1.Enabled)
        Assert.False(Registered())
        t.Close()
    End Sub

    <Fact>
    Public Sub UseTrial_HidesTrialAndRestoresMainWindow()
        Dim t As Trial = Start()
        ' Button1 is "Use trial".
        t.Button1.PerformClick()
        Assert.False(t.Visible)
        Assert.True(Forms.Form1.Enabled)
        Assert.Equal(FormWindowState.Normal, Forms.Form1.WindowState)
        t.Close()
    End Sub

    <Fact>
    Public Sub BuySoftwareAndVendorLink_OpenTheBrowser()
        Dim t As Trial = Start()
        t.Button2.PerformClick()
        ' LinkClicked needs arguments that carry a link, so the label's first link is passed.
        Raise(t.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(t.LinkLabel1.Links(0)))
        t.Close()
    End Sub

    <Fact>
    Public Sub Typing_ShowsCaseHint()
        Dim t As Trial = Start()
        For Each box As TextBox In {t.txt_Name, t.txt_Key}
            t.ToolStripStatusLabel1.Text = ""
            Raise(box, "OnKeyPress", New KeyPressEventArgs("a"c))
            Assert.Equal("Remember to check case sensitivity", t.ToolStripStatusLabel1.Text)
        Next
        t.Close()
    End Sub

    <Fact>
    Public Sub Drag_MovesWindowWithCursor()
        Dim t As Trial = Start()
        t.Location = New Point(100, 100)
        Cursor.Position = New Point(130, 110)
        Raise(t, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 30, 10, 0))
        Cursor.Position = New Point(200, 150)
        Raise(t, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 100, 50, 0))
        ' The window follows the cursor minus the grab offset: grabbed at 130,110 with the window
        ' at 100,100 gives an offset of 30,10, so a cursor at 200,150 puts the window at 170,140.
        Assert.Equal(New Point(170, 140), t.Location)
        t.Close()
    End Sub

    <Fact>
    Public Sub Close_EndsMainWindowToo()
        Dim t As Trial = Start()
        Dim main As Form1 = Forms.Form1
        t.Close()
        ' Closing the registration window must also close the main window.
        Assert.False(main.Visible)
    End Sub

    <Fact>
    Public Sub TrialCount_EachStartTakesOneAndNoneLeftDisablesUseTrial()
        Dim left As Integer = CInt(Start().Lbl_daycount.Text)
        Forms.Trial.Close()
        Dim t As Trial = Start()
        Assert.Equal(left - 1, CInt(t.Lbl_daycount.Text))
        ' There are 31 passes because a new key grants 30 uses, so the loop runs until "Use trial"
        ' is disabled even if no earlier test spent any uses.
        For i As Integer = 1 To 31
            If Not t.Button1.Enabled Then Exit For
            t.Close()
            t = Start()
        Next
        Assert.Equal("0", t.Lbl_daycount.Text)
        Assert.False(t.Button1.Enabled)
        ' With no uses left, registering and buying must stay available.
        Assert.True(t.btn_Register.Enabled AndAlso t.Button2.Enabled)
        Assert.False(Registered())
        t.Close()
    End Sub
End Class

Public Class InFileOrder
    Implements ITestCaseOrderer

    Public Function OrderTestCases(Of T As ITestCase)(ByVal cases As IEnumerable(Of T)) As IEnumerable(Of T) Implements ITestCaseOrderer.OrderTestCases
        ' MetadataToken rises in the order the methods are declared, so sorting by it runs the
        ' tests from the top of the file down.
        Return cases.OrderBy(Function(c) CType(c.TestMethod.Method, IReflectionMethodInfo).MethodInfo.MetadataToken)
    End Function
End Class
