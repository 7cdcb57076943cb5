Imports AxMSTSCLib

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test drives a shown Form1 through its menus, buttons and boxes, as a user would.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance per test, so each test gets its own fresh Form1, disposed in
    ''' Dispose.
    ''' </summary>
    Private ReadOnly form As New Form1

    Public Sub New()
        ' Tests assert on the form as shown, e.g. the single tab "1" expected at start.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Client(index As Integer) As AxMsRdpClient7
        ' Expects the tab's client as its first control; otherwise DirectCast throws
        ' InvalidCastException.
        Return DirectCast(form.TabControl1.TabPages(index).Controls(0), AxMsRdpClient7)
    End Function

    Private Function Titles() As String()
        Return form.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray()
    End Function

    ''' <summary>
    ''' Only fills the boxes: 1 feeds Server, 2 Domain, 3 UserName.
    ''' </summary>
    Private Sub Type(computer As String, domain As String, user As String)
        form.ToolStripTextBox1.Text = computer
        form.ToolStripTextBox2.Text = domain
        form.ToolStripTextBox3.Text = user
    End Sub

    ''' <summary>Lets the form's timers run for a while.</summary>
    Private Shared Sub Pump()
        ' The test thread runs no message loop of its own, so DoEvents every 10 ms is what lets
        ' timer ticks be handled during these 400 ms.
        Dim until = Date.Now.AddMilliseconds(400)
        While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Runs click, closes the message box that it opens and returns the box's caption.</summary>
    Private Shared Function MessageCaption(click As Action) As String
        Dim caption As String = Nothing
        ' The click blocks in the modal loop of the box it opens; that loop still dispatches this
        ' timer, so the tick can close the box and let click return.
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    ' ToArray copies the list first, since closing a form changes
                                    ' Application.OpenForms mid-loop.
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
                                        caption = box.Text
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        click()
        ' Disposing after click returns stops further ticks; caption stays Nothing if no modal
        ' form was seen.
        closer.Dispose()
        Return caption
    End Function

    Private Sub AssertConnectShown(connectShown As Boolean)
        Assert.Equal(connectShown, form.ToolStripButton2.Visible)
        Assert.Equal(Not connectShown, form.ToolStripButton3.Visible)
    End Sub

    <Fact>
    Public Sub StartOpensOneTabHoldingTheClient()
        Assert.Equal({"1"}, Titles())
        Assert.IsType(Of AxMsRdpClient7)(form.TabControl1.TabPages(0).Controls(0))
    End Sub

    <Fact>
    Public Sub NewTabAddsTheNextNumberAndSelectsIt()
        form.NewTabToolStripMenuItem.PerformClick()
        Assert.Equal({"1", "2"}, Titles())
        Assert.Equal(1, form.TabControl1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub CloseTabRemovesTheSelectedTabAndSelectsTheLast()
        form.NewTabToolStripMenuItem.PerformClick()
        form.NewTabToolStripMenuItem.PerformClick()
        ' With tabs 1, 2 and 3 and the first selected, closing removes "1" and disposes its
        ' client, leaving two tabs with the last, index 1, selected.
        form.TabControl1.SelectedIndex = 0
        Dim closed = Client(0)
        form.CloseTabToolStripMenuItem.PerformClick()
        Assert.True(closed.IsDisposed)
        Assert.Equal({"2", "3"}, Titles())
        Assert.Equal(1, form.TabControl1.SelectedIndex)
        ' The next new tab is titled after the count again.
        form.NewTabToolStripMenuItem.PerformClick()
        ' Two tabs remain, so the new one is the third and is titled "3", the same as an existing
        ' tab.
        Assert.Equal({"2", "3", "3"}, Titles())
    End Sub

    <Fact>
    Public Sub CloseTabKeepsTheOnlyTab()
        ' With one tab left, closing shows a box captioned "ERROR" and keeps that tab.
        Assert.Equal("ERROR", MessageCaption(AddressOf form.CloseTabToolStripMenuItem.PerformClick))
        Assert.Equal({"1"}, Titles())
    End Sub

    <Fact>
    Public Sub ConnectButtonConnectsTheSelectedTab()
        form.NewTabToolStripMenuItem.PerformClick()
        Type("srv01", "corp", "admin")
        form.ToolStripButton2.PerformClick()
        Dim rdp = Client(1)
        Assert.Equal({"srv01", "corp", "admin"}, {rdp.Server, rdp.Domain, rdp.UserName})
        Assert.Equal(1S, rdp.Connected)
        Assert.Equal(0S, Client(0).Connected)
        ' The title joins server and user with no separator, "srv01" & "admin", and leaves the
        ' domain out; only the selected tab, index 1, changes.
        Assert.Equal({"1", "srv01admin"}, Titles())
        Assert.Equal({"", "", ""}, {form.ToolStripTextBox1.Text, form.ToolStripTextBox2.Text, form.ToolStripTextBox3.Text})
        AssertConnectShown(False)
    End Sub

    <Fact>
    Public Sub ConnectWithoutComputerRefuses()
        Type("", "corp", "admin")
        ' An empty computer box shows a "No Computer" box and connects nothing, so Connect stays
        ' shown.
        Assert.Equal("No Computer", MessageCaption(AddressOf form.ToolStripButton2.PerformClick))
        Assert.Equal(0S, Client(0).Connected)
        AssertConnectShown(True)
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub EnterInABoxConnects(box As Integer)
        Type("srv02", "corp", "ops")
        Dim boxes = {form.ToolStripTextBox1, form.ToolStripTextBox2, form.ToolStripTextBox3}
        ' OnKeyDown is protected, so reflection calls it on the hosted TextBox, raising KeyDown as
        ' a real Enter press would.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(boxes(box - 1).TextBox, {New KeyEventArgs(Keys.Enter)})
        Assert.Equal({"srv02", "corp", "ops"}, {Client(0).Server, Client(0).Domain, Client(0).UserName})
        Assert.Equal(1S, Client(0).Connected)
        Assert.Equal({"srv02ops"}, Titles())
        Assert.Equal("", form.ToolStripTextBox1.Text)
        AssertConnectShown(False)
    End Sub

    <Fact>
    Public Sub DisconnectButtonDisconnectsTheSelectedTab()
        ' Domain and user may be empty; a computer name alone is enough to connect.
        Type("srv01", "", "")
        form.ToolStripButton2.PerformClick()
        form.ToolStripButton3.PerformClick()
        Assert.Equal(0S, Client(0).Connected)
        AssertConnectShown(True)
    End Sub

    <Fact>
    Public Sub ControlMenuConnectsAndDisconnects()
        Type("srv03", "corp", "admin")
        form.ConnectToolStripMenuItem.PerformClick()
        Assert.Equal(1S, Client(0).Connected)
        Assert.Equal({"srv03admin"}, Titles())
        AssertConnectShown(False)
        form.DisconnectToolStripMenuItem.PerformClick()
        Assert.Equal(0S, Client(0).Connected)
        AssertConnectShown(True)
    End Sub

    <Fact>
    Public Sub TimerFollowsTheSelectedTab()
        Type("srv01", "", "")
        form.ToolStripButton2.PerformClick()
        form.NewTabToolStripMenuItem.PerformClick()
        ' Buttons follow the selected tab only after the pump lets timers run: unconnected tab 2
        ' shows Connect; tab 0, connected to srv01, shows Disconnect.
        Pump()
        AssertConnectShown(True)
        form.TabControl1.SelectedIndex = 0
        Pump()
        AssertConnectShown(False)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutWindow()
        form.AboutToolStripMenuItem.PerformClick()
        Dim window = Application.OpenForms.OfType(Of about)().Single()
        Assert.True(window.Visible)
        window.Close()
    End Sub
End Class
