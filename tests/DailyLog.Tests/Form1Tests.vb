Imports Xunit
Imports System.Windows.Forms

Public Class Form1Tests

    <Fact>
    Public Sub TheDailyLogPageHoldsTheHeadsAndTwentyThreeCallRowsThatKeepWhatIsTyped()
        ' MainForm builds Form1 through the program's own My.Application and shows it, so its Load
        ' work has run before anything is checked.
        Dim form As Global.DailyLog.Form1 = ProgramStart.MainForm()
        Try
            Dim page As TabPage = form.DailyLog
            ' The Daily Log page must be the tab that is selected when the form first shows.
            Assert.Same(page, form.TabControl1.SelectedTab)
            Assert.Equal(New String() {"Daily Log", "Fuel Log"}, form.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
            Assert.Equal(New String() {"Start", "End", "Time", "Location/Call Type", "Description", "Case"},
                         New Label() {form.Label5, form.Label6, form.Label7, form.Label8, form.Label9, form.Label10}.Select(Function(l) l.Text).ToArray())
            Assert.Equal(New Object() {"Brivotra", "County", "Other"}, form.AreaBox.Items.Cast(Of Object)().ToArray())
            Assert.Contains(Of Object)("Mayhew", form.OfficerBox.Items.Cast(Of Object)())
            Assert.True(form.RadarVar.Checked)
            Assert.True(page.AutoScroll)
            ' Both trackers start at -1 so that the first row's Top and the first box's TabIndex,
            ' which are zero or more, pass the strictly-greater checks.
            Dim lastTop As Integer = -1
            Dim lastTabIndex As Integer = -1
            For row As Integer = 1 To 23
                Dim boxes As New List(Of Control)
                For Each column As String In New String() {"Start", "End", "Time", "CallType", "Description", "Case"}
                    ' Boxes are looked up by column and row, such as "Start1" or "Case23". Passing
                    ' False searches only the page's own children, so each box must sit directly
                    ' on the page, and Single rejects duplicate names.
                    Dim found As Control() = page.Controls.Find(column & row, False)
                    Assert.Single(found)
                    boxes.Add(found(0))
                Next
                ' Only the Start box's Top is compared, so each row's first box must lie strictly
                ' below the row before it.
                Assert.True(boxes(0).Top > lastTop, "row " & row & " is not under the one before")
                lastTop = boxes(0).Top
                For Each box As Control In boxes
                    ' Tab order must rise across a row and then on to the next row, so Case1 must
                    ' come before Start2.
                    Assert.True(box.TabIndex > lastTabIndex, box.Name & " is out of tab order")
                    lastTabIndex = box.TabIndex
                    ' Only text boxes are typed into here; the CallType combo box is checked below
                    ' by picking an item.
                    If TypeOf box Is TextBox Then
                        box.Text = box.Name & " typed"
                        Assert.Equal(box.Name & " typed", box.Text)
                    End If
                Next
                Dim callType As ComboBox = CType(boxes(3), ComboBox)
                Assert.Contains(Of Object)("Brivotra DUI", callType.Items.Cast(Of Object)())
                Assert.Contains(Of Object)("Milton 10-87", callType.Items.Cast(Of Object)())
                ' Picking an item from the list must show in the box's Text.
                callType.SelectedItem = "Milton 10-87"
                Assert.Equal("Milton 10-87", callType.Text)
            Next
            Assert.Same(form.FuelLog, form.Label39.Parent)
            Assert.Same(form.FuelLog, form.ReportViewer1.Parent)
            Assert.Equal("The monthly fuel log will occupy this space in the future.", form.Label39.Text)
        Finally
            ' Closing in Finally keeps a failed test from leaving its form open on the shared
            ' display.
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AboutAndHelpEachOpenTheModelessAboutBoxAndOkClosesIt()
        Dim form As Global.DailyLog.Form1 = ProgramStart.MainForm()
        Try
            ' The menu item and the toolbar button go through the same checks, one after the
            ' other.
            Dim opens As Action() = New Action() {AddressOf form.AboutToolStripMenuItem.PerformClick, AddressOf form.HelpToolStripButton.PerformClick}
            For Each open As Action In opens
                open()
                Dim box As Global.DailyLog.AboutBox1 = Global.DailyLog.My.MyProject.Forms.AboutBox1
                Assert.True(box.Visible)
                ' A box that is not modal, with the main form still enabled, shows it was opened
                ' with Show rather than as a dialog.
                Assert.False(box.Modal)
                Assert.True(form.Enabled)
                Assert.Equal("Daily Log", box.LabelProductName.Text)
                Assert.Equal("Version " & GetType(Global.DailyLog.AboutBox1).Assembly.GetName().Version.ToString(), box.LabelVersion.Text)
                box.OKButton.PerformClick()
                ' Closing a modeless form disposes it, so the next pass reads a fresh default
                ' instance from My.Forms.
                Assert.True(box.IsDisposed)
            Next
        Finally
            form.Close()
        End Try
    End Sub

End Class
