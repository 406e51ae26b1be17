''' <summary>
''' Each job of the form, run as a person would through the real frmSyvoLix against the database
''' that the build makes from src/SyvoLix.sql.
''' </summary>
Public Class frmSyvoLixTests

    ''' <summary>
    ''' These are in the order the table holds them, and Assert.Equal compares arrays element by
    ''' element, so order matters as well as content.
    ''' </summary>
    Private Shared ReadOnly AllProjects As String() = {"Amplifier for Small Speakers", "Headphone Amplifier", "Bench Power Supply", "Digital Clock", "Guitar Pre-amp", "Sampling Oscilloscope", "Model Train Controller", "Stereo Valve Amplifier", "Burglar Alarm", "Camping Lamp"}
    ''' <summary>
    ''' This holds every description containing "amp" in any letter case, in table order, so
    ''' "Sampling Oscilloscope" and "Camping Lamp" are included.
    ''' </summary>
    Private Shared ReadOnly ProjectsWithAmp As String() = {"Amplifier for Small Speakers", "Headphone Amplifier", "Guitar Pre-amp", "Sampling Oscilloscope", "Stereo Valve Amplifier", "Camping Lamp"}

    ''' <summary>Shows the form so that frmSyvoLix_Load fills it.</summary>
    Private Shared Function ShowForm() As frmSyvoLix
        Dim form As New frmSyvoLix()
        ' Show raises the Load event, which fills the table before any assertion runs, and each
        ' test disposes the form through Using.
        form.Show()
        Return form
    End Function

    Private Shared Function Listed(ByVal form As frmSyvoLix) As String()
        ' This reads the DataSet rather than the grid, so the tests check what the query returned,
        ' in row order.
        Return form.dsSyvoLix._TORSAREL___Constructional_Projects.Rows.Cast(Of DataRow)().Select(Function(row) CStr(row("Description"))).ToArray()
    End Function

    ''' <summary>Calls the control's own key handler, OnKeyDown or OnKeyPress, as a key does.</summary>
    Private Shared Sub PressKey(ByVal control As Control, ByVal handler As String, ByVal key As EventArgs)
        ' Reflection reaches the protected method on Control, and Invoke runs any override, so the
        ' form's key handlers fire. A misspelt name makes GetMethod return Nothing and the call
        ' throw.
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, New Object() {key})
    End Sub

    Private Shared Sub SearchByDate(ByVal form As frmSyvoLix, ByVal month As Integer, ByVal year As Integer)
        ' Both lists are zero-based, so month 4 selects index 3, and years count from 1992, so
        ' 1994 selects index 2.
        form.cboMonth.SelectedIndex = month - 1
        form.cboYear.SelectedIndex = year - 1992
        form.btnSearch.PerformClick()
    End Sub

    <Fact>
    Public Sub StartListsEveryProjectWithPartMonths()
        Using form = ShowForm()
            Assert.Equal("TORSAREL Constructional Projects Index", form.Text)
            Assert.Equal(AllProjects, Listed(form))
            Assert.Equal(AllProjects.Length, form.dgdSyvoLix.Rows.Count)
            ' With the ID column hidden, cell 1 is the description and cells 2 onward are the
            ' parts.
            Assert.False(form.dgdSyvoLix.Columns(0).Visible)
            Assert.Equal("Headphone Amplifier", form.dgdSyvoLix.Rows(1).Cells(1).FormattedValue)
            ' Part dates show as abbreviated month and year, and a part with no date, as in cell
            ' 4, shows as empty text.
            Assert.Equal("Mar 1992", form.dgdSyvoLix.Rows(1).Cells(2).FormattedValue)
            Assert.Equal("Apr 1992", form.dgdSyvoLix.Rows(1).Cells(3).FormattedValue)
            Assert.Equal("", form.dgdSyvoLix.Rows(1).Cells(4).FormattedValue)
            Assert.Equal("January", form.cboMonth.Text)
            Assert.Equal("1992", form.cboYear.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SearchFindsTextAnywhereInTheDescription()
        Using form = ShowForm()
            form.txtSearch.Text = "amp"
            form.btnSearch.PerformClick()
            Assert.Equal(ProjectsWithAmp, Listed(form))
        End Using
    End Sub

    <Fact>
    Public Sub StartsWithRerunsTheSearchOnceTextIsEntered()
        Using form = ShowForm()
            form.txtSearch.Text = "amp"
            ' Ticking the option reruns the search without a button press, and only one
            ' description begins with "amp".
            form.chkSearchStart.PerformClick()
            Assert.Equal({"Amplifier for Small Speakers"}, Listed(form))
            form.chkSearchAnywhere.PerformClick()
            Assert.Equal(ProjectsWithAmp, Listed(form))
        End Using
    End Sub

    <Fact>
    Public Sub EnterSearchesOrListsEveryProjectOnAnEmptyBox()
        Using form = ShowForm()
            form.txtSearch.Text = "clock"
            ' Enter in the box searches as the button does, and with the box empty the same key
            ' lists every project.
            PressKey(form.txtSearch, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal({"Digital Clock"}, Listed(form))
            form.txtSearch.Text = ""
            PressKey(form.txtSearch, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal(AllProjects, Listed(form))
        End Using
    End Sub

    <Fact>
    Public Sub SearchByMonthAndYear()
        Using form = ShowForm()
            form.chkSearchByYear.PerformClick()
            Assert.True(form.pnlSearchByDate.Visible And form.lblSearchDateInfo.Visible)
            Assert.False(form.pnlSearchByDescription.Visible Or form.lblSearchDescriptionInfo.Visible)
            SearchByDate(form, 4, 1992)
            Assert.Equal({"Headphone Amplifier", "Bench Power Supply"}, Listed(form))
            ' A letter typed in the month list picks the month it begins, and no other text.
            PressKey(form.cboMonth, "OnKeyPress", New KeyPressEventArgs("D"c))
            ' Year index 4 is 1996, so this search covers December 1996.
            form.cboYear.SelectedIndex = 1996 - 1992
            form.btnSearch.PerformClick()
            Assert.Equal({"Burglar Alarm"}, Listed(form))

            form.chkSearchByDescription.PerformClick()
            Assert.True(form.pnlSearchByDescription.Visible And form.lblSearchDescriptionInfo.Visible)
            Assert.False(form.pnlSearchByDate.Visible Or form.lblSearchDateInfo.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SearchByYearOnly()
        Using form = ShowForm()
            form.chkSearchByYear.PerformClick()
            form.chkYearOnly.PerformClick()
            Assert.False(form.cboMonth.Visible)
            ' While the month list is hidden, the year list sits at the left edge, and choosing
            ' month and year moves it back to 146.
            Assert.Equal(3, form.cboYear.Left)
            ' The month argument still sets the hidden month list, and the result comes from the
            ' year alone.
            SearchByDate(form, 1, 1994)
            Assert.Equal({"Guitar Pre-amp", "Sampling Oscilloscope"}, Listed(form))

            form.chkMonthAndYear.PerformClick()
            Assert.True(form.cboMonth.Visible)
            Assert.Equal(146, form.cboYear.Left)
        End Using
    End Sub

    <Fact>
    Public Sub ShowAllClearsTheSearch()
        Using form = ShowForm()
            form.txtSearch.Text = "clock"
            form.btnSearch.PerformClick()
            ' Show All empties the search box as well as listing every project again.
            form.btnShowAll.PerformClick()
            Assert.Equal("", form.txtSearch.Text)
            Assert.Equal(AllProjects, Listed(form))
        End Using
    End Sub

    ''' <summary>
    ''' A month's search holds parts dated its 1st to its last day but not the next month's 1st,
    ''' and reads every part, up to Part 7 (dated 31 December 1994).
    ''' </summary>
    <Fact>
    Public Sub SearchByDateKeepsToTheMonthAndReadsEveryPart()
        Using form = ShowForm()
            form.chkSearchByYear.PerformClick()
            ' Bench Power Supply, which the April 1992 search finds, is left out of the March
            ' result.
            SearchByDate(form, 3, 1992)
            Assert.Equal({"Headphone Amplifier"}, Listed(form))
            ' Sampling Oscilloscope is found only through its seventh part.
            SearchByDate(form, 12, 1994)
            Assert.Equal({"Sampling Oscilloscope"}, Listed(form))
        End Using
    End Sub

End Class
