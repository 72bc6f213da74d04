''' <summary>
''' Keeps a table of activities. On load, the table adapter fills the dataset's activityDB table,
''' and the buttons then work through ActivityDBBindingSource. Add and Update unlock the entry
''' controls and enable Save. On Yes, Save writes every pending dataset change back with
''' TableAdapterManager.UpdateAll and locks the fields again. Remove deletes the current row and
''' writes at once. Search and Refresh set and clear a filter on the binding source, and Next and
''' Previous move its current position.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The dataset is filled before any button can act, and it stays the working copy until
        ' UpdateAll writes it back.
        Me.ActivityDBTableAdapter.Fill(Me.UpdatedDBDataSet.activityDB)
        ' Save starts disabled because nothing is pending until Add or Update begins an edit.
        btn_SAVE.Enabled = False

    End Sub

    Private Sub ActivityDBBindingNavigatorSaveItem_Click_1(sender As Object, e As EventArgs)
        ' Validate commits the focused control's value, and EndEdit commits the row edit to the
        ' DataTable. Only after both does UpdateAll see the change, so doing these steps in
        ' another order would save stale values.
        Me.Validate()
        Me.ActivityDBBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.UpdatedDBDataSet)

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("www.school.example")
    End Sub

    Private Sub SUBJECT_CODEComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SUBJECT_CODEComboBox.SelectedIndexChanged
        ' Sets the subject name from a fixed code-to-name table. Any other code leaves
        ' SUBJECTComboBox as it was.
        If SUBJECT_CODEComboBox.Text = "IT101" Then
            SUBJECTComboBox.Text = "INTRODUCTION TO COMPUTING"
        ElseIf SUBJECT_CODEComboBox.Text = "GE101" Then
            SUBJECTComboBox.Text = "UNDERSTANDING THE SELF"
        ElseIf SUBJECT_CODEComboBox.Text = "PE4" Then
            SUBJECTComboBox.Text = "TEAM SPORTS"
        ElseIf SUBJECT_CODEComboBox.Text = "GE102" Then
            SUBJECTComboBox.Text = "READING IN PHILIPPINE HISTORY"
        ElseIf SUBJECT_CODEComboBox.Text = "NSTP1" Then
            SUBJECTComboBox.Text = "NATIONAL SERVICE TRAINING PROGRAM 1"
        End If
    End Sub

    Private Sub btn_Add_Click(sender As Object, e As EventArgs) Handles btn_Add.Click
        ActivityDBBindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was; the new row is the last one.
        ActivityDBBindingSource.MoveLast()
        ' SUBJECTComboBox stays locked here because its text follows the subject code through the
        ' SelectedIndexChanged handler.
        ACTIVITY_CODETextBox.Enabled = True
        ACTIVITY_NAMETextBox.Enabled = True
        SUBJECT_CODEComboBox.Enabled = True
        DEADLINEMonthCalendar.Enabled = True
        SUBMITTED_ONDateTimePicker.Enabled = True
        ' Add stays locked until Save. Remove and Update are disabled so the new row can't be
        ' deleted or reopened midway through entry.
        btn_Add.Enabled = False
        btn_SAVE.Enabled = True
        btn_REMOVE.Enabled = False
        btn_UPDATE.Enabled = False
    End Sub

    Private Sub btn_SAVE_Click(sender As Object, e As EventArgs) Handles btn_SAVE.Click
        Dim result As DialogResult
        ' Only Yes writes to the database. No and Cancel both skip the write and leave the fields
        ' as they are, but the three lines after End If run for every answer.
        result = MessageBox.Show("Do you want to continue to save changes?", "Question", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        If (result = DialogResult.Yes) Then
            Me.Validate()
            Me.ActivityDBBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.UpdatedDBDataSet)
            ' Mono's grid shows an added row twice until the bindings are reset.
            Me.ActivityDBBindingSource.ResetBindings(False)
            MessageBox.Show("Save successful.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Show disables this form while Form2 is open, and this line enables it again.
            Me.Enabled = True

            ACTIVITY_CODETextBox.Enabled = False
            ACTIVITY_NAMETextBox.Enabled = False
            SUBJECTComboBox.Enabled = False
            SUBJECT_CODEComboBox.Enabled = False
            DEADLINEMonthCalendar.Enabled = False
            SUBMITTED_ONDateTimePicker.Enabled = False
            btn_Add.Enabled = True
        End If
        btn_REMOVE.Enabled = True
        btn_UPDATE.Enabled = True
        btn_SAVE.Enabled = False
    End Sub

    Private Sub btn_REMOVE_Click(sender As Object, e As EventArgs) Handles btn_REMOVE.Click
        Dim result As DialogResult
        result = MessageBox.Show("Do you want to delete your selection?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' With no current row (an empty list, or a search that shows none) nothing is deleted.
        If (result = DialogResult.Yes) AndAlso ActivityDBBindingSource.Current IsNot Nothing Then
            ' This marks the current row as deleted, and UpdateAll then sends the delete.
            ActivityDBBindingSource.RemoveCurrent()
            Me.Validate()
            Me.ActivityDBBindingSource.EndEdit()
            ' A delete is written immediately, whereas edits wait until Save is confirmed.
            Me.TableAdapterManager.UpdateAll(Me.UpdatedDBDataSet)
            MessageBox.Show("Delete successful.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ACTIVITY_CODETextBox.Enabled = False
            ACTIVITY_NAMETextBox.Enabled = False
            SUBJECTComboBox.Enabled = False
            SUBJECT_CODEComboBox.Enabled = False
            DEADLINEMonthCalendar.Enabled = False
            SUBMITTED_ONDateTimePicker.Enabled = False
        End If

    End Sub

    Private Sub btn_NEXT_Click(sender As Object, e As EventArgs) Handles btn_NEXT.Click
        ' At the last row, MoveNext keeps the position where it is and does not wrap to the first
        ' row; MovePrevious does the same at the first row.
        ActivityDBBindingSource.MoveNext()
    End Sub

    Private Sub btn_PREV_Click(sender As Object, e As EventArgs) Handles btn_PREV.Click
        ActivityDBBindingSource.MovePrevious()
    End Sub

    Private Sub btn_NSTP_Click(sender As Object, e As EventArgs) Handles btn_NSTP.Click
        System.Diagnostics.Process.Start("https://meet.google.com/MEETING-CODE-1")
    End Sub

    Private Sub btn_IT_Click(sender As Object, e As EventArgs) Handles btn_IT.Click
        System.Diagnostics.Process.Start("https://meet.google.com/MEETING-CODE-2")
    End Sub

    Private Sub btn_PE_Click(sender As Object, e As EventArgs) Handles btn_PE.Click
        System.Diagnostics.Process.Start("https://meet.google.com/MEETING-CODE-5")
    End Sub

    Private Sub btn_GE1_Click(sender As Object, e As EventArgs) Handles btn_GE1.Click
        System.Diagnostics.Process.Start("https://meet.google.com/MEETING-CODE-3")
    End Sub

    Private Sub btn_GE2_Click(sender As Object, e As EventArgs) Handles btn_GE2.Click
        System.Diagnostics.Process.Start("https://meet.google.com/MEETING-CODE-4")
    End Sub

    Private Sub btn_REFRESH_Click(sender As Object, e As EventArgs) Handles btn_REFRESH.Click
        ' With no filter, every row of the table is listed again, including rows that the last
        ' search hid.
        ActivityDBBindingSource.Filter = Nothing
    End Sub

    Private Sub btn_Search_Click(sender As Object, e As EventArgs) Handles btn_Search.Click
        ' Apostrophes are doubled so the code stays inside the quoted literal of the filter
        ' expression. Only exact matches are shown, and an empty box matches only rows whose
        ' SUBJECT_CODE is an empty string.
        ' Mono does not filter while the current row lies past the rows that match.
        ActivityDBBindingSource.MoveFirst()
        ' For example, the text GE101 gives the filter SUBJECT_CODE = 'GE101', and O'X becomes
        ' SUBJECT_CODE = 'O''X'.
        ActivityDBBindingSource.Filter = "SUBJECT_CODE = '" & cmb_Search.Text.Replace("'", "''") & "'"

    End Sub

    Private Sub btn_ENABLE_Click(sender As Object, e As EventArgs) Handles btn_ENABLE.Click
        ' Enable and Disable only decide whether the grid takes input. The Next and Previous
        ' buttons still move the shared position.
        ActivityDBDataGridView.Enabled = True

    End Sub

    Private Sub btn_DISABLE_Click(sender As Object, e As EventArgs) Handles btn_DISABLE.Click
        ActivityDBDataGridView.Enabled = False

    End Sub

    Private Sub btn_UPDATE_Click(sender As Object, e As EventArgs) Handles btn_UPDATE.Click
        ' Update unlocks the fields for the current row but leaves Add and Remove as they are. Any
        ' change stays in the dataset only until Save is answered Yes.
        ACTIVITY_CODETextBox.Enabled = True
        ACTIVITY_NAMETextBox.Enabled = True
        SUBJECTComboBox.Enabled = True
        SUBJECT_CODEComboBox.Enabled = True
        DEADLINEMonthCalendar.Enabled = True
        SUBMITTED_ONDateTimePicker.Enabled = True
        btn_SAVE.Enabled = True

    End Sub

    Private Sub btn_Show_Click(sender As Object, e As EventArgs) Handles btn_Show.Click
        ' Form1 stays disabled while Form2 is open.
        Me.Enabled = False
        My.Forms.Form2.Show()
    End Sub
End Class
