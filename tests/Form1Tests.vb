' What Form1 does, each through its own handlers, on rows that the test puts in the database.
Public Class Form1Tests
    ''' <summary>
    ''' Each row is in the order that SetRows takes and GetRows returns: code, subject code,
    ''' subject, name, deadline, submitted on. Lab's code A1 sorts before Essay's A2, so GetRows
    ''' lists Lab first.
    ''' </summary>
    Private Shared ReadOnly Lab As Object() = {"A1", "IT101", "INTRODUCTION TO COMPUTING", "Lab 1", #12/20/2026#, #12/18/2026#}
    Private Shared ReadOnly Essay As Object() = {"A2", "PE4", "TEAM SPORTS", "Essay", #12/22/2026#, #12/21/2026#}

    ' Types a value into a field as a user does: the field takes the focus, then Tab moves it on.
    Private Shared Sub Type(field As Control, value As String)
        field.Focus()
        field.Text = value
        ' Moving the focus to the next tab stop makes the field lose it, so any handler that runs
        ' when the field is left sees the new text.
        field.Parent.SelectNextControl(field, True, True, True, True)
    End Sub

    <Fact>
    Public Sub StartShowsTheRowsOfTheDatabase()
        SetRows(Lab, Essay)
        Dim form = StartForm1()
        Dim grid = form.ActivityDBDataGridView
        Assert.Equal(2, grid.Rows.Count)
        ' The test expects the grid to keep the order in which SetRows inserted the rows, with the
        ' subject in the third cell.
        Assert.Equal("TEAM SPORTS", grid.Rows(1).Cells(2).Value)
        ' On start, the fields show the first row, and Save stays off.
        Assert.Equal("A1", form.ACTIVITY_CODETextBox.Text)
        Assert.False(form.btn_SAVE.Enabled)
    End Sub

    <Fact>
    Public Sub AddSavesTheNewRowOnYes()
        SetRows(Lab)
        Dim form = StartForm1()
        form.btn_Add.PerformClick()
        ' Add empties the fields for the new row.
        Assert.Equal("", form.ACTIVITY_CODETextBox.Text)
        Type(form.ACTIVITY_CODETextBox, "A2")
        form.SUBJECT_CODEComboBox.Focus()
        ' Only the subject code is chosen here. The saved row expects the form to fill in
        ' UNDERSTANDING THE SELF for GE101.
        form.SUBJECT_CODEComboBox.SelectedItem = "GE101"
        Type(form.ACTIVITY_NAMETextBox, "Reflection")
        form.DEADLINEMonthCalendar.Focus()
        form.DEADLINEMonthCalendar.SetDate(#12/24/2026#)
        form.SUBMITTED_ONDateTimePicker.Focus()
        form.SUBMITTED_ONDateTimePicker.Value = #12/23/2026#
        form.btn_SAVE.Focus()
        ' The answers are queued before the click because the message boxes are modal and
        ' PerformClick returns only after they close. Yes confirms the save, and OK closes the
        ' notice after it.
        Answer("Yes", "OK")
        form.btn_SAVE.PerformClick()
        ' GetRows orders by code, so index 1 is the new A2 row, after A1.
        Assert.Equal({"A2", "GE101", "UNDERSTANDING THE SELF", "Reflection", #12/24/2026#, #12/23/2026#}, GetRows()(1))
        Assert.Equal(2, form.ActivityDBDataGridView.Rows.Count)
        Assert.True(form.btn_Add.Enabled)
        Assert.False(form.ACTIVITY_CODETextBox.Enabled)
    End Sub

    <Fact>
    Public Sub EachSubjectCodeFillsInItsSubjectAndAnOtherCodeLeavesIt()
        SetRows(Lab)
        Dim form = StartForm1()
        ' Update is clicked first so that the subject code can be changed.
        form.btn_UPDATE.PerformClick()
        Dim subjects As New Dictionary(Of String, String) From {
            {"IT101", "INTRODUCTION TO COMPUTING"}, {"GE101", "UNDERSTANDING THE SELF"}, {"PE4", "TEAM SPORTS"},
            {"GE102", "READING IN PHILIPPINE HISTORY"}, {"NSTP1", "NATIONAL SERVICE TRAINING PROGRAM 1"}}
        For Each code In subjects.Keys
            form.SUBJECT_CODEComboBox.SelectedItem = code
            Assert.Equal(subjects(code), form.SUBJECTComboBox.Text)
        Next
        form.SUBJECT_CODEComboBox.Items.Add("CS201")
        ' CS201 is none of the five codes, so the subject keeps the text of the last code the loop
        ' set, NSTP1.
        form.SUBJECT_CODEComboBox.SelectedItem = "CS201"
        Assert.Equal("NATIONAL SERVICE TRAINING PROGRAM 1", form.SUBJECTComboBox.Text)
    End Sub

    <Fact>
    Public Sub UpdateSavesTheChangedRowOnYes()
        SetRows(Lab, Essay)
        Dim form = StartForm1()
        ' Next moves to Essay, so the update changes A2 and Lab must come back unchanged.
        form.btn_NEXT.PerformClick()
        form.btn_UPDATE.PerformClick()
        Type(form.ACTIVITY_NAMETextBox, "Essay 2")
        Answer("Yes", "OK")
        form.btn_SAVE.PerformClick()
        Assert.Equal(New Object()() {Lab, New Object() {"A2", "PE4", "TEAM SPORTS", "Essay 2", #12/22/2026#, #12/21/2026#}}, GetRows())
    End Sub

    <Fact>
    Public Sub RemoveDeletesTheCurrentRowOnYes()
        SetRows(Lab, Essay)
        Dim form = StartForm1()
        ' Remove acts on the current row, which is A1 right after start.
        Answer("Yes", "OK")
        form.btn_REMOVE.PerformClick()
        Assert.Equal({Essay}, GetRows())
        Assert.Equal(1, form.ActivityDBDataGridView.Rows.Count)
        ' A search that shows no row leaves nothing to delete.
        form.cmb_Search.Text = "GE102"
        form.btn_Search.PerformClick()
        ' Only one answer is queued. Whatever is asked, Essay must still be there afterwards.
        Answer("Yes")
        form.btn_REMOVE.PerformClick()
        Assert.Equal({Essay}, GetRows())
    End Sub

    <Fact>
    Public Sub SaveAnsweredNoStoresNothingAndResetsOnlyTheButtonsItNames()
        SetRows(Lab)
        Dim form = StartForm1()
        form.btn_Add.PerformClick()
        Type(form.ACTIVITY_CODETextBox, "A2")
        ' No declines the save, so Lab stays the only row.
        Answer("No")
        form.btn_SAVE.PerformClick()
        Assert.Equal({Lab}, GetRows())
        ' Answering No turns Remove and Update back on but leaves Save and Add off and the code
        ' field still enabled.
        Assert.True(form.btn_REMOVE.Enabled AndAlso form.btn_UPDATE.Enabled)
        Assert.False(form.btn_SAVE.Enabled OrElse form.btn_Add.Enabled)
        Assert.True(form.ACTIVITY_CODETextBox.Enabled)
    End Sub

    <Fact>
    Public Sub NextAndPreviousShowTheNextAndThePreviousRow()
        SetRows(Lab, Essay)
        Dim form = StartForm1()
        form.btn_NEXT.PerformClick()
        Assert.Equal("Essay", form.ACTIVITY_NAMETextBox.Text)
        ' The calendar's selection carries the deadline of the row shown.
        Assert.Equal(#12/22/2026#, form.DEADLINEMonthCalendar.SelectionStart)
        form.btn_PREV.PerformClick()
        Assert.Equal("A1", form.ACTIVITY_CODETextBox.Text)
        Assert.Equal(#12/18/2026#, form.SUBMITTED_ONDateTimePicker.Value)
    End Sub

    <Fact>
    Public Sub SearchShowsOnlyThatSubjectAndRefreshShowsAll()
        ' A3 has an empty subject code and subject, so an empty search matches it.
        SetRows(Lab, Essay, {"A3", "", "", "Notes", #12/26/2026#, #12/25/2026#})
        Dim form = StartForm1()
        Dim grid = form.ActivityDBDataGridView
        ' From the last row, past the one that matches.
        form.btn_NEXT.PerformClick()
        form.btn_NEXT.PerformClick()
        form.cmb_Search.Text = "PE4"
        form.btn_Search.PerformClick()
        Assert.Equal(1, grid.Rows.Count)
        Assert.Equal("A2", grid.Rows(0).Cells(0).Value)
        ' An empty search shows only A3, the row whose subject code is empty, not every row. Only
        ' Refresh brings back all three.
        form.cmb_Search.Text = ""
        form.btn_Search.PerformClick()
        Assert.Equal("A3", grid.Rows(0).Cells(0).Value)
        Assert.Equal(1, grid.Rows.Count)
        form.btn_REFRESH.PerformClick()
        Assert.Equal(3, grid.Rows.Count)
    End Sub

    <Fact>
    Public Sub EnableAndDisableListTurnTheGridOnAndOff()
        SetRows(Lab)
        Dim form = StartForm1()
        ' Enable and Disable List set only the grid's Enabled.
        form.btn_ENABLE.PerformClick()
        Assert.True(form.ActivityDBDataGridView.Enabled)
        form.btn_DISABLE.PerformClick()
        Assert.False(form.ActivityDBDataGridView.Enabled)
    End Sub
End Class
