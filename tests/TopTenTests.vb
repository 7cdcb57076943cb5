''' <summary>
''' The Top 10 slots in the user's settings, through a shown Form1.
''' </summary>
Public Class TopTenTests
    Implements IDisposable

    ''' <summary>
    ''' MySettings.Default is one shared object, so slots set by one test stay set for the next
    ''' unless Dispose clears them.
    ''' </summary>
    Private ReadOnly settings As rdctabapp.My.MySettings = rdctabapp.My.MySettings.Default
    Private ReadOnly form As New Form1

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing and saving keeps slots written by a test out of later tests and out of the
        ' saved user settings.
        form.ClearTop10ToolStripMenuItem.PerformClick()
        settings.Save()
        form.Dispose()
    End Sub

    Private Sub ConnectFirstTab(computer As String, user As String)
        form.ToolStripTextBox1.Text = computer
        form.ToolStripTextBox3.Text = user
        form.ToolStripButton2.PerformClick()
    End Sub

    <Fact>
    Public Sub SetAsStoresTheTabServerInItsSlot()
        ConnectFirstTab("srv01", "admin")
        form.ToolStripMenuItem3.PerformClick()
        form.NewTabToolStripMenuItem.PerformClick()
        ' ToolStripMenuItem3 stored the first tab's "srv01" in slot 1; ToolStripMenuItem12 stores
        ' the new, unconnected tab's empty server in slot 10, and slot 2 stays empty.
        form.ToolStripMenuItem12.PerformClick()
        Assert.Equal({"srv01", ""}, {settings.QC1, settings.QC10})
        Assert.Equal({"srv01", ""}, {form.quick1.Text, form.quick10.Text})
        Assert.Equal("", settings.QC2)
    End Sub

    <Fact>
    Public Sub ClearTop10EmptiesEverySlotAndEntry()
        form.ToolStripMenuItem3.PerformClick()
        form.ToolStripMenuItem7.PerformClick()
        form.ClearTop10ToolStripMenuItem.PerformClick()
        Dim entries = form.QuickConnectionToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)()
        Assert.All(entries, Sub(entry) Assert.Equal("", entry.Text))
        Assert.Equal({"", ""}, {settings.QC1, settings.QC5})
    End Sub

    <Fact>
    Public Sub QuickEntryOpensAConnectedTab()
        ConnectFirstTab("srv04", "")
        form.ToolStripMenuItem5.PerformClick()
        ' ToolStripMenuItem5 put "srv04" in slot 3; its entry opens a second tab, selected, titled
        ' by server alone and connected.
        form.quick3.PerformClick()
        Dim rdp = DirectCast(form.TabControl1.SelectedTab.Controls(0), AxMSTSCLib.AxMsRdpClient7)
        Assert.Equal(1, form.TabControl1.SelectedIndex)
        Assert.Equal({"srv04", "srv04"}, {rdp.Server, form.TabControl1.SelectedTab.Text})
        Assert.Equal(1S, rdp.Connected)
    End Sub

    <Fact>
    Public Sub SavedSlotIsShownAtTheNextStart()
        ConnectFirstTab("srv05", "ops")
        form.ToolStripMenuItem6.PerformClick()
        settings.Save()
        ' Blanking QC4 only in memory and reloading brings back the saved "srv05", so the new form
        ' shows what was saved.
        settings.QC4 = ""
        settings.Reload()
        Using nextStart As New Form1
            nextStart.Show()
            Assert.Equal("srv05", nextStart.quick4.Text)
        End Using
    End Sub
End Class
