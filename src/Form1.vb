' Hosts Remote Desktop sessions in tabs, where each TabPage holds one docked AxMsRdpClient7 as its
' only control. Load builds the first tab, and New Tab and each quick-connect item add another,
' while two counters keep page numbering and the last index. Connect copies the computer, domain
' and user boxes into the selected tab's client and connects. Disconnect and a polling timer keep
' the Connect and Disconnect buttons matched to the selected session. Ten slots in My.Settings,
' QC1 to QC10, mirror the quick items' labels: save items copy the selected tab's Server into one,
' and Clear empties all of them.
Imports AxMSTSCLib

Public Class Form1
    ''' <summary>
    ''' Number given to the next tab's default title and to its client's Name; the first tab takes
    ''' 1.
    ''' </summary>
    Dim nextTabNumber As Integer = 1
    ''' <summary>
    ''' Zero-based index of the last page, which is 0 while only the tab built by Load exists.
    ''' </summary>
    Dim lastTabIndex As Integer = 0
   
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Each tab gets its own client instance, so each tab carries a separate session.
        Dim mstsc As New AxMsRdpClient7
        ' The designer adds no tab page, so Load builds the first one. Its key is "1" and its
        ' title is the computer box text followed by 1. After this, nextTabNumber is 2.
        TabControl1.TabPages.Add(1, ToolStripTextBox1.Text & nextTabNumber)
        ' Selecting the new page first is what lets the lines below reach it through SelectedTab.
        TabControl1.SelectTab(0)
        ' Name is a String, so the Integer converts, giving "1" here.
        mstsc.Name = nextTabNumber
        ' Fill makes the session view cover the whole page and follow it when it resizes.
        mstsc.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(mstsc)
        nextTabNumber = nextTabNumber + 1
        ' The quick-connect labels are restored from the saved slots, and a slot that was never
        ' filled shows an empty label.
        quick1.Text = My.Settings.QC1
        quick2.Text = My.Settings.QC2
        quick3.Text = My.Settings.QC3
        quick4.Text = My.Settings.QC4
        quick5.Text = My.Settings.QC5
        quick6.Text = My.Settings.QC6
        quick7.Text = My.Settings.QC7
        quick8.Text = My.Settings.QC8
        quick9.Text = My.Settings.QC9
        quick10.Text = My.Settings.QC10
     

    End Sub
    Private Sub NewTabToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NewTabToolStripMenuItem.Click
        ' The page title and the control's Name both take the current nextTabNumber, e.g. "3" when
        ' two tabs are open.
        Dim tp As New TabPage(nextTabNumber)
        ' Built exactly like the Load tab, with one docked client as the page's only control,
        ' which the Controls(0) casts in the other handlers depend on.
        Dim mstsc As New AxMsRdpClient7
        mstsc.Name = nextTabNumber
        mstsc.Dock = DockStyle.Fill
        tp.Controls.Add(mstsc)
        ' Adding the page puts it at the end, which after the increment below is index
        ' lastTabIndex, and the selection relies on that.
        TabControl1.TabPages.Add(tp)
        lastTabIndex = lastTabIndex + 1
        ' lastTabIndex is the index of the last tab page. It starts at 0 for the first tab, rises on
        ' each add and falls on each close, so this selects the page just added.
        TabControl1.SelectedIndex = lastTabIndex
        nextTabNumber = nextTabNumber + 1
    End Sub

    Private Sub CloseTabToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseTabToolStripMenuItem.Click
        ' nextTabNumber stays one above the tab count, because every handler that adds a tab raises
        ' it and closing lowers it. So nextTabNumber is 2 exactly when one tab is left.
        If nextTabNumber = 2 Then
            MsgBox("You can not close your only tab!", MsgBoxStyle.Exclamation, "ERROR")
        Else
            ' nextTabNumber and lastTabIndex must both drop by one below to keep their rules.
            ' Disposing the page removes it and disposes its client, which ends the tab's session.
            TabControl1.SelectedTab.Dispose()
            ' With the selected page gone, the last remaining page is selected. For example,
            ' closing any one of four tabs leaves three, and index 2 is selected.
            TabControl1.SelectTab(TabControl1.TabPages.Count - 1)
            nextTabNumber = nextTabNumber - 1
            lastTabIndex = lastTabIndex - 1
        End If
    End Sub

    ''' <summary>
    ''' Runs from both the toolbar Connect button and the Connect menu item. Only the computer box
    ''' is required, and domain and user may stay empty.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click, ConnectToolStripMenuItem.Click
        If ToolStripTextBox1.Text = "" Then
            MsgBox("No Computer has been selected!", MsgBoxStyle.Exclamation, "No Computer")
        Else

            ' Controls(0) is the tab's client because every tab is built with it as its sole
            ' control. DirectCast throws InvalidCastException if any other control were there.
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = ToolStripTextBox1.Text
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Domain = ToolStripTextBox2.Text
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).UserName = ToolStripTextBox3.Text
            ' The title joins computer and user with no separator, so with an empty user box it is
            ' just the computer name.
            TabControl1.SelectedTab.Text = ToolStripTextBox1.Text + ToolStripTextBox3.Text
            ' Connect comes after Server, Domain and UserName so that the session uses the values
            ' just set.
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
            ' Because the boxes are cleared, pressing Connect again without typing shows the No
            ' Computer message.
            ToolStripTextBox1.Text = ""
            ToolStripTextBox2.Text = ""
            ToolStripTextBox3.Text = ""

            ' The buttons swap at once, and from then on the connectcheck timer sets them from the
            ' selected client's Connected value.
            ToolStripButton2.Visible = False
            ToolStripButton3.Visible = True
        End If
    End Sub

    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click, DisconnectToolStripMenuItem.Click
        ' Only the selected tab's session is disconnected, and other tabs keep theirs.
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Disconnect()
        ToolStripButton3.Visible = False
        ToolStripButton2.Visible = True
    End Sub

    Private Sub connectcheck_Tick(sender As System.Object, e As System.EventArgs) Handles connectcheck.Tick

        ' Only the selected tab is polled, so switching tabs brings the Connect and Disconnect
        ' buttons to that session's state on the next tick. Values other than 1 and 0 leave the
        ' buttons as they are.
        If DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connected = 1 Then
            ToolStripButton2.Visible = False
            ToolStripButton3.Visible = True
        ElseIf DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connected = 0 Then
            ToolStripButton3.Visible = False
            ToolStripButton2.Visible = True
        End If

    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' The slot stores the tab's Server, not its title: a tab connected with computer "srv01"
        ' and user "admin" is titled "srv01admin", and a quick connection uses the slot as Server.
        My.Settings.QC1 = DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server
        ' The label shows the slot at once. The slot is kept across runs only after
        ' My.Settings.Save runs, as it does in Exit.
        quick1.Text = My.Settings.QC1
    End Sub

    ''' <summary>
    ''' The slot handlers follow one pattern in which ToolStripMenuItemN fills slot N minus 2. So
    ''' this item, 4, writes QC2, and item 12 writes QC10.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem4.Click
        My.Settings.QC2 = DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server
        quick2.Text = My.Settings.QC2
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem5.Click
        My.Settings.QC3 = DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server
        quick3.Text = My.Settings.QC3
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem6.Click
        My.Settings.QC4 = DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server
        quick4.Text = My.Settings.QC4
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem7.Click
        My.Settings.QC5 = DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server
        quick5.Text = My.Settings.QC5
    End Sub

    Private Sub ToolStripMenuItem8_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem8.Click
        My.Settings.QC6 = DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server
        quick6.Text = My.Settings.QC6
    End Sub

    Private Sub ToolStripMenuItem9_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem9.Click
        My.Settings.QC7 = DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server
        quick7.Text = My.Settings.QC7
    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem10.Click
        My.Settings.QC8 = DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server
        quick8.Text = My.Settings.QC8
    End Sub

    Private Sub ToolStripMenuItem11_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem11.Click
        My.Settings.QC9 = DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server
        quick9.Text = My.Settings.QC9
    End Sub

    ''' <summary>
    ''' Saving overwrites the slot without asking, so its earlier entry is lost.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem12.Click
        My.Settings.QC10 = DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server
        quick10.Text = My.Settings.QC10
    End Sub

    ''' <summary>
    ''' Quick connect builds a new tab the same way New Tab does, then connects it to the server
    ''' named by this item's label.
    ''' </summary>
    Private Sub quick1_Click(sender As System.Object, e As System.EventArgs) Handles quick1.Click
        Dim tp As New TabPage(nextTabNumber)
        Dim mstsc As New AxMsRdpClient7
        mstsc.Name = nextTabNumber
        mstsc.Dock = DockStyle.Fill
        tp.Controls.Add(mstsc)
        TabControl1.TabPages.Add(tp)
        ' The counters move exactly as in New Tab, which keeps the close handler's one-tab test
        ' right.
        lastTabIndex = lastTabIndex + 1
        TabControl1.SelectedIndex = lastTabIndex
        nextTabNumber = nextTabNumber + 1

        ' Only Server is set, so Domain and UserName stay at the new client's defaults rather than
        ' taking the toolbar boxes.
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = quick1.Text
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
        ' The title is the slot text alone, e.g. "srv01", whereas the toolbar path appends the
        ' user.
        TabControl1.SelectedTab.Text = quick1.Text

    End Sub

    ''' <summary>
    ''' quick2 to quick10 repeat quick1 step for step, each reading its own label, so a change to
    ''' one has to be made in all ten.
    ''' </summary>
    Private Sub quick2_Click(sender As System.Object, e As System.EventArgs) Handles quick2.Click
        Dim tp As New TabPage(nextTabNumber)
        Dim mstsc As New AxMsRdpClient7
        mstsc.Name = nextTabNumber
        mstsc.Dock = DockStyle.Fill
        tp.Controls.Add(mstsc)
        TabControl1.TabPages.Add(tp)
        lastTabIndex = lastTabIndex + 1
        TabControl1.SelectedIndex = lastTabIndex
        nextTabNumber = nextTabNumber + 1

        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = quick2.Text
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
        TabControl1.SelectedTab.Text = quick2.Text
    End Sub

    Private Sub quick3_Click(sender As System.Object, e As System.EventArgs) Handles quick3.Click
        Dim tp As New TabPage(nextTabNumber)
        Dim mstsc As New AxMsRdpClient7
        mstsc.Name = nextTabNumber
        mstsc.Dock = DockStyle.Fill
        tp.Controls.Add(mstsc)
        TabControl1.TabPages.Add(tp)
        lastTabIndex = lastTabIndex + 1
        TabControl1.SelectedIndex = lastTabIndex
        nextTabNumber = nextTabNumber + 1

        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = quick3.Text
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
        TabControl1.SelectedTab.Text = quick3.Text

    End Sub

    Private Sub quick4_Click(sender As System.Object, e As System.EventArgs) Handles quick4.Click
        Dim tp As New TabPage(nextTabNumber)
        Dim mstsc As New AxMsRdpClient7
        mstsc.Name = nextTabNumber
        mstsc.Dock = DockStyle.Fill
        tp.Controls.Add(mstsc)
        TabControl1.TabPages.Add(tp)
        lastTabIndex = lastTabIndex + 1
        TabControl1.SelectedIndex = lastTabIndex
        nextTabNumber = nextTabNumber + 1

        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = quick4.Text
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
        TabControl1.SelectedTab.Text = quick4.Text
    End Sub

    Private Sub quick5_Click(sender As System.Object, e As System.EventArgs) Handles quick5.Click
        Dim tp As New TabPage(nextTabNumber)
        Dim mstsc As New AxMsRdpClient7
        mstsc.Name = nextTabNumber
        mstsc.Dock = DockStyle.Fill
        tp.Controls.Add(mstsc)
        TabControl1.TabPages.Add(tp)
        lastTabIndex = lastTabIndex + 1
        TabControl1.SelectedIndex = lastTabIndex
        nextTabNumber = nextTabNumber + 1

        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = quick5.Text
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
        TabControl1.SelectedTab.Text = quick5.Text
    End Sub

    Private Sub quick6_Click(sender As System.Object, e As System.EventArgs) Handles quick6.Click
        Dim tp As New TabPage(nextTabNumber)
        Dim mstsc As New AxMsRdpClient7
        mstsc.Name = nextTabNumber
        mstsc.Dock = DockStyle.Fill
        tp.Controls.Add(mstsc)
        TabControl1.TabPages.Add(tp)
        lastTabIndex = lastTabIndex + 1
        TabControl1.SelectedIndex = lastTabIndex
        nextTabNumber = nextTabNumber + 1

        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = quick6.Text
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
        TabControl1.SelectedTab.Text = quick6.Text
    End Sub

    Private Sub quick7_Click(sender As System.Object, e As System.EventArgs) Handles quick7.Click
        Dim tp As New TabPage(nextTabNumber)
        Dim mstsc As New AxMsRdpClient7
        mstsc.Name = nextTabNumber
        mstsc.Dock = DockStyle.Fill
        tp.Controls.Add(mstsc)
        TabControl1.TabPages.Add(tp)
        lastTabIndex = lastTabIndex + 1
        TabControl1.SelectedIndex = lastTabIndex
        nextTabNumber = nextTabNumber + 1

        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = quick7.Text
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
        TabControl1.SelectedTab.Text = quick7.Text
    End Sub

    Private Sub quick8_Click(sender As System.Object, e As System.EventArgs) Handles quick8.Click
        Dim tp As New TabPage(nextTabNumber)
        Dim mstsc As New AxMsRdpClient7
        mstsc.Name = nextTabNumber
        mstsc.Dock = DockStyle.Fill
        tp.Controls.Add(mstsc)
        TabControl1.TabPages.Add(tp)
        lastTabIndex = lastTabIndex + 1
        TabControl1.SelectedIndex = lastTabIndex
        nextTabNumber = nextTabNumber + 1

        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = quick8.Text
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
        TabControl1.SelectedTab.Text = quick8.Text
    End Sub

    Private Sub quick9_Click(sender As System.Object, e As System.EventArgs) Handles quick9.Click
        Dim tp As New TabPage(nextTabNumber)
        Dim mstsc As New AxMsRdpClient7
        mstsc.Name = nextTabNumber
        mstsc.Dock = DockStyle.Fill
        tp.Controls.Add(mstsc)
        TabControl1.TabPages.Add(tp)
        lastTabIndex = lastTabIndex + 1
        TabControl1.SelectedIndex = lastTabIndex
        nextTabNumber = nextTabNumber + 1

        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = quick9.Text
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
        TabControl1.SelectedTab.Text = quick9.Text
    End Sub

    ''' <summary>
    ''' This is the last of the ten. Like the others, it does not swap the Connect and Disconnect
    ''' buttons and leaves them to the timer.
    ''' </summary>
    Private Sub quick10_Click(sender As System.Object, e As System.EventArgs) Handles quick10.Click
        Dim tp As New TabPage(nextTabNumber)
        Dim mstsc As New AxMsRdpClient7
        mstsc.Name = nextTabNumber
        mstsc.Dock = DockStyle.Fill
        tp.Controls.Add(mstsc)
        TabControl1.TabPages.Add(tp)
        lastTabIndex = lastTabIndex + 1
        TabControl1.SelectedIndex = lastTabIndex
        nextTabNumber = nextTabNumber + 1

        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = quick10.Text
        DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
        TabControl1.SelectedTab.Text = quick10.Text
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show is modeless, so the main window stays usable while About is open.
        about.Show()
    End Sub

    ''' <summary>
    ''' End stops the program at once, and FormClosing and FormClosed are not raised, nor is the
    ''' shutdown that saves the settings, so they are saved first.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        My.Settings.Save()
        End
    End Sub

    ''' <summary>
    ''' Enter in the computer box runs the same steps as the Connect handler's Else branch and reads
    ''' all three boxes.
    ''' </summary>
    Private Sub ToolStripTextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles ToolStripTextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = ToolStripTextBox1.Text
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Domain = ToolStripTextBox2.Text
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).UserName = ToolStripTextBox3.Text
            TabControl1.SelectedTab.Text = ToolStripTextBox1.Text + ToolStripTextBox3.Text
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
            ToolStripTextBox1.Text = ""
            ToolStripTextBox2.Text = ""
            ToolStripTextBox3.Text = ""

            ToolStripButton2.Visible = False
            ToolStripButton3.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This matches the computer box handler, so Enter in the domain box also connects the selected
    ''' tab.
    ''' </summary>
    Private Sub ToolStripTextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles ToolStripTextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = ToolStripTextBox1.Text
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Domain = ToolStripTextBox2.Text
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).UserName = ToolStripTextBox3.Text
            TabControl1.SelectedTab.Text = ToolStripTextBox1.Text + ToolStripTextBox3.Text
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
            ToolStripTextBox1.Text = ""
            ToolStripTextBox2.Text = ""
            ToolStripTextBox3.Text = ""

            ToolStripButton2.Visible = False
            ToolStripButton3.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This is the third copy, for the user box. These three KeyDown handlers and the Connect
    ''' handler have to be kept in step.
    ''' </summary>
    Private Sub ToolStripTextBox3_KeyDown(sender As Object, e As KeyEventArgs) Handles ToolStripTextBox3.KeyDown
        If e.KeyCode = Keys.Enter Then
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Server = ToolStripTextBox1.Text
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Domain = ToolStripTextBox2.Text
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).UserName = ToolStripTextBox3.Text
            TabControl1.SelectedTab.Text = ToolStripTextBox1.Text + ToolStripTextBox3.Text
            DirectCast(TabControl1.SelectedTab.Controls(0), AxMsRdpClient7).Connect()
            ToolStripTextBox1.Text = ""
            ToolStripTextBox2.Text = ""
            ToolStripTextBox3.Text = ""

            ToolStripButton2.Visible = False
            ToolStripButton3.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Empties all ten slots and their labels, and the cleared values persist only once
    ''' Settings.Save runs.
    ''' </summary>
    Private Sub ClearTop10ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearTop10ToolStripMenuItem.Click
        My.Settings.QC1 = ""
        My.Settings.QC2 = ""
        My.Settings.QC3 = ""
        My.Settings.QC4 = ""
        My.Settings.QC5 = ""
        My.Settings.QC6 = ""
        My.Settings.QC7 = ""
        My.Settings.QC8 = ""
        My.Settings.QC9 = ""
        My.Settings.QC10 = ""

        ' The labels are read back from the settings rather than cleared directly, so they show
        ' exactly what the slots now hold.
        quick1.Text = My.Settings.QC1
        quick2.Text = My.Settings.QC2
        quick3.Text = My.Settings.QC3
        quick4.Text = My.Settings.QC4
        quick5.Text = My.Settings.QC5
        quick6.Text = My.Settings.QC6
        quick7.Text = My.Settings.QC7
        quick8.Text = My.Settings.QC8
        quick9.Text = My.Settings.QC9
        quick10.Text = My.Settings.QC10

    End Sub
End Class
