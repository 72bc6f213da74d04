<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Helpers of the tests: the rows in the database, the program's main form, and the answer to a
' message box.
Friend Module Program
    ' Empties activityDB and puts in the rows given, each as {code, subject code, subject, name,
    ' deadline, submitted on}.
    Friend Sub SetRows(ParamArray rows As Object()())
        Using con As New MySqlConnection(My.Settings.updatedDBConnectionString)
            con.Open()
            Call New MySqlCommand("DELETE FROM activityDB", con).ExecuteNonQuery()
            For Each row In rows
                Dim cmd As New MySqlCommand("INSERT INTO activityDB VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", con)
                For i = 0 To 5
                    cmd.Parameters.AddWithValue("@p" & i, row(i))
                Next
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ' The rows of activityDB, ordered by activity code, each as {code, subject code, subject, name,
    ' deadline, submitted on}.
    Friend Function GetRows() As List(Of Object())
        Dim rows As New List(Of Object())
        Using con As New MySqlConnection(My.Settings.updatedDBConnectionString)
            con.Open()
            Using reader = New MySqlCommand("SELECT * FROM activityDB ORDER BY ACTIVITY_CODE", con).ExecuteReader()
                While reader.Read()
                    Dim row(5) As Object
                    reader.GetValues(row)
                    rows.Add(row)
                End While
            End Using
        End Using
        Return rows
    End Function

    ' Shows a new Form1, My.Forms' default instance, as the program starts it.
    Friend Function StartForm1() As Form1
        My.Forms.Form1 = Nothing
        My.Forms.Form1.Show()
        Application.DoEvents()
        Return My.Forms.Form1
    End Function

    ' Answers the message boxes that come next, in their order, each with the button that has the
    ' text given, as a user clicks it.
    Friend Sub Answer(ParamArray buttons As String())
        Dim answers As New Queue(Of String)(buttons)
        Dim answered As Form = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim box = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f IsNot answered)
                                   If box Is Nothing Then Return
                                   answered = box
                                   Dim text = answers.Dequeue()
                                   If answers.Count = 0 Then timer.Stop()
                                   box.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
                               End Sub
        timer.Start()
    End Sub
End Module
