Imports System.IO
Imports Mono.Data.Sqlite
Imports Xunit

Public Class SaveTests
    Implements IDisposable

    Private ReadOnly database As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tests.db")
    ''' <summary>
    ''' This field is built before the constructor's body points the setting at Tests.db. The tests
    ''' therefore count on frmTank reading the connection string only when it is shown or when it
    ''' saves.
    ''' </summary>
    Private ReadOnly form As New frmTank()

    ''' <summary>
    ''' Points the setting at the tests' own database, made from the shipped schema. (Under Mono a
    ''' test's app domain reads its settings from no config file, so the test sets it here.)
    ''' </summary>
    Public Sub New()
        GalveNor.My.MySettings.Default("BDALMConnectionString") = "Data Source=" & database
        ' File.Delete does nothing when the file is absent. Deleting first means each test starts
        ' from the bare schema, without rows from an earlier test.
        File.Delete(database)
        ' Without FailIfMissing, opening creates the SQLite file when it does not exist.
        Using connection As New SqliteConnection("Data Source=" & database)
            connection.Open()
            Using schema As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Niveles.sql")), connection)
                schema.ExecuteNonQuery()
            End Using
        End Using
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Sub EnterLevels(ParamArray levels() As String)
        ' levels needs at least nine values, which go to TextBox1 to TextBox9 in order.
        For n = 1 To 9
            form.Controls.Find("TextBox" & n, True).Single().Text = levels(n - 1)
        Next
    End Sub

    Private Function Rows() As List(Of String)
        Dim found As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & database)
            connection.Open()
            Using query As New SqliteCommand("SELECT * FROM Niveles", connection), reader = query.ExecuteReader()
                While reader.Read()
                    ' Column 0 is the date and columns 1 to 9 are the levels. Doubles print in the
                    ' current culture, for example 10.5 and 20, so the expected lines assume a
                    ' point as the decimal separator.
                    found.Add(reader.GetDateTime(0).ToString("yyyy-MM-dd") & " " &
                              String.Join(" ", Enumerable.Range(1, 9).Select(Function(i) reader.GetDouble(i))))
                End While
            End Using
        End Using
        Return found
    End Function

    <Fact>
    Public Sub Save_writes_the_days_levels_and_a_second_save_another_row()
        form.DateEdit1.Text = "2026-12-15"
        EnterLevels("10.5", "20", "30.25", "40", "50", "60", "70", "80", "90.99")
        Assert.Equal({"successful connection", "Base de datos actualizados"}, Answering(AddressOf form.btnGuardar.PerformClick, "OK", "OK"))
        ' Answering Erase with Yes empties the level boxes, so the second save writes new values.
        ' The two rows then show that a save adds a row rather than replacing the first.
        Answering(AddressOf form.btnBorrar.PerformClick, "Yes")
        EnterLevels("11", "21", "31", "41", "51", "61", "71", "81", "91")
        Assert.Equal({"successful connection", "Base de datos actualizados"}, Answering(AddressOf form.btnGuardar.PerformClick, "OK", "OK"))
        Assert.Equal({"2026-12-15 10.5 20 30.25 40 50 60 70 80 90.99", "2026-12-15 11 21 31 41 51 61 71 81 91"}, Rows())
    End Sub

    <Fact>
    Public Sub Save_with_a_level_left_empty_says_so_keeps_the_form_and_saves_once_it_is_filled()
        form.DateEdit1.Text = "2026-12-15"
        EnterLevels("10.5", "20", "30.25", "40", "50", "60", "70", "80", "")
        Dim messages = Answering(AddressOf form.btnGuardar.PerformClick, "OK", "OK")
        Assert.Equal("successful connection", messages(0))
        ' The second box must name V-150I, and the single row that Rows later finds shows the
        ' failed save wrote nothing.
        Assert.Contains("V-150I", messages(1))
        Assert.False(form.IsDisposed)
        form.TextBox9.Text = "90.99"
        Assert.Equal({"successful connection", "Base de datos actualizados"}, Answering(AddressOf form.btnGuardar.PerformClick, "OK", "OK"))
        Assert.Equal({"2026-12-15 10.5 20 30.25 40 50 60 70 80 90.99"}, Rows())
    End Sub

    <Fact>
    Public Sub Save_without_the_database_file_says_so_and_closes_the_form()
        ' With the file gone, FailIfMissing in the OleDb connection makes Open fail. The last
        ' assert checks that nothing created the file again.
        File.Delete(database)
        form.DateEdit1.Text = "2026-12-15"
        EnterLevels("10.5", "20", "30.25", "40", "50", "60", "70", "80", "90.99")
        Assert.Equal({"the path BD was not found.. ......"}, Answering(AddressOf form.btnGuardar.PerformClick, "OK"))
        Assert.True(form.IsDisposed)
        Assert.False(File.Exists(database))
    End Sub

End Class
