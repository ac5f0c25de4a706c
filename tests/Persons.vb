Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The persons that a test stores in the GALVAZO database, and Form1 loaded over them as the program starts it.
Module Persons

    ''' <summary>
    ''' Empties the person table and restarts its identity, so the tests expect ids 1, 2 and so on
    ''' in the order the names are given. Each person at index i gets its name plus " Sr" as father
    ''' name, Lahore, marks 60+i, roll number i+1 and BSc. For example, Sara at i=1 gets marks 61
    ''' and roll number 2.
    ''' </summary>
    Sub Store(ParamArray names() As String)
        Using connection As New NpgsqlConnection(Global.RowEditingTemplateprob.My.MySettings.Default.GALVAZOConnectionString)
            connection.Open()
            Using command As New NpgsqlCommand("TRUNCATE person RESTART IDENTITY", connection)
                command.ExecuteNonQuery()
            End Using
            For i As Integer = 0 To names.Length - 1
                Using command As New NpgsqlCommand("INSERT INTO person (name, fathername, address, marks, rollno, qualification) VALUES (@name, @fathername, 'Lahore', @marks, @rollno, 'BSc')", connection)
                    command.Parameters.AddWithValue("name", names(i))
                    command.Parameters.AddWithValue("fathername", names(i) & " Sr")
                    command.Parameters.AddWithValue("marks", 60 + i)
                    command.Parameters.AddWithValue("rollno", i + 1)
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Function Loaded() As Form1
        Dim form As New Form1()
        form.Show()
        ' Lets the shown form handle its waiting messages before the test touches its grid and
        ' dataset.
        Application.DoEvents()
        Return form
    End Function
End Module
