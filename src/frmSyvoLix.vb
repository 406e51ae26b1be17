''' <summary>
''' Shows project rows that daSyvoLix loads into a table of dsSyvoLix, and lets the user narrow them
''' either by a description pattern or by a date range. The checkbox handlers choose which search
''' panel and info label are visible, and whether the month combo is shown. The search button,
''' pressing Enter in the text box and the match-mode checkboxes all lead to Search. Search reads
''' the current option state and refills the same table through one of the adapter's two query
''' methods. Load must run first, because it fills the table and gives both combos a selected index,
''' which Search turns into dates.
''' </summary>
Public Class frmSyvoLix

    Private Sub frmSyvoLix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled before the grid's columns are formatted below.
        Me.daSyvoLix.Fill(Me.dsSyvoLix._TORSAREL___Constructional_Projects)
        ' Format the date columns
        ' Indices 2 to 8 are the Part 1 to Part 7 columns in their designer order, after ID and
        ' Description, so reordering the grid's columns moves this formatting.
        dgdSyvoLix.Columns(2).DefaultCellStyle.Format = "MMM yyyy"
        dgdSyvoLix.Columns(3).DefaultCellStyle.Format = "MMM yyyy"
        dgdSyvoLix.Columns(4).DefaultCellStyle.Format = "MMM yyyy"
        dgdSyvoLix.Columns(5).DefaultCellStyle.Format = "MMM yyyy"
        dgdSyvoLix.Columns(6).DefaultCellStyle.Format = "MMM yyyy"
        dgdSyvoLix.Columns(7).DefaultCellStyle.Format = "MMM yyyy"
        dgdSyvoLix.Columns(8).DefaultCellStyle.Format = "MMM yyyy"

        ' Index 0 of the year combo maps to 1992 in Search, so the combos start at the earliest
        ' year and January.
        cboYear.SelectedIndex = 0
        cboMonth.SelectedIndex = 0
    End Sub

    Private Sub chkSearchByDescription_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSearchByDescription.CheckedChanged
        lblSearchDateInfo.Visible = False
        pnlSearchByDate.Visible = False
        lblSearchDescriptionInfo.Visible = True
        pnlSearchByDescription.Visible = True
    End Sub

    Private Sub chkSearchByYear_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSearchByYear.CheckedChanged
        lblSearchDescriptionInfo.Visible = False
        pnlSearchByDescription.Visible = False
        lblSearchDateInfo.Visible = True
        pnlSearchByDate.Visible = True
    End Sub

    ''' <summary>
    ''' Handles both match-mode checkboxes; with an empty text box a toggle leaves the grid as it
    ''' is.
    ''' </summary>
    Private Sub chkSearchStart_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSearchStart.CheckedChanged, chkSearchAnywhere.CheckedChanged
        If txtSearch.Text.Length > 0 Then
            Search()
        End If
    End Sub

    ''' <summary>
    ''' Passes the text as typed, without the % wildcards that Search adds, and shows any
    ''' exception's message instead of letting it escape.
    ''' </summary>
    Private Sub SearchByDescriptionToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.daSyvoLix.SearchByDescription(Me.dsSyvoLix._TORSAREL___Constructional_Projects, txtSearch.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Search()
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        ShowAll()
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown
        ' Enter with an empty box shows every row instead of searching for an empty pattern.
        If e.KeyCode = Keys.Enter Then
            If txtSearch.Text.Length > 0 Then
                Search()
            Else
                ShowAll()
            End If
        End If
    End Sub

    Private Sub Search()
        Dim searchText As String
        Dim searchYear As String
        Dim searchMonth As String

        If chkSearchByDescription.Checked = True Then
            ' A trailing % gives a starts-with pattern, so "brid" becomes "brid%"; the anywhere
            ' option also adds a leading %, giving "%brid%".
            searchText = txtSearch.Text & "%"
            If chkSearchAnywhere.Checked = True Then
                searchText = "%" & searchText
            End If

            Me.daSyvoLix.SearchByDescription(Me.dsSyvoLix._TORSAREL___Constructional_Projects, searchText)
        Else
            If chkYearOnly.Checked = True Then
                ' The year is 1992 plus the combo index, so index 5 gives 1997 and a range from
                ' "01/01/1997 00:00:00" to "31/12/1997 00:00:00".
                searchYear = CStr(1992 + cboYear.SelectedIndex)
                Me.daSyvoLix.SearchByDate(Me.dsSyvoLix._TORSAREL___Constructional_Projects, "01/01/" & searchYear & " 00:00:00", "31/12/" & searchYear & " 00:00:00")
            Else
                ' Search by Month and Year
                searchYear = CStr(1992 + cboYear.SelectedIndex)
                ' Month index 0 maps to 1; DaysInMonth accounts for leap years, so February 1992
                ' ends on the 29th.
                searchMonth = CStr(cboMonth.SelectedIndex + 1)
                ' Dates are built as day/month/year with an unpadded month, so March 1992 (indices
                ' 2 and 0) gives "01/3/1992 00:00:00" to "31/3/1992 00:00:00", the month's last day.
                Me.daSyvoLix.SearchByDate(Me.dsSyvoLix._TORSAREL___Constructional_Projects, "01/" & searchMonth & "/" & searchYear & " 00:00:00", Date.DaysInMonth(CInt(searchYear), CInt(searchMonth)) & "/" & searchMonth & "/" & searchYear & " 00:00:00")
            End If
        End If
    End Sub

    Private Sub ShowAll()
        ' Text box is cleared because if a search is performed by year after a search by description there
        ' is a problem with the search not being carried out and the Show All returning nothing.
        Me.daSyvoLix.SearchByDescription(Me.dsSyvoLix._TORSAREL___Constructional_Projects, "%")
        txtSearch.Text = ""
    End Sub

    Private Sub chkMonthAndYear_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMonthAndYear.CheckedChanged
        cboMonth.Visible = True
        ' Moves the year combo to the right so it sits beside the month combo that is now visible.
        cboYear.Left = 146
    End Sub

    Private Sub chkYearOnly_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkYearOnly.CheckedChanged
        cboMonth.Visible = False
        ' With the month combo hidden, the year combo moves back to the panel's left edge.
        cboYear.Left = 3
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Hands the link to the shell, which opens it with the system's default handler.
        System.Diagnostics.Process.Start("http://www.samplecircuit.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.hobbybuild.example")
    End Sub
End Class
