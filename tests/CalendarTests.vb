''' <summary>
''' Drives the Calendar form as the program does, each test in a fresh folder holding a database
''' made from src/Calendar.sql, which the form finds through its Data Source, Calendar.mdb.
''' </summary>
Public Class CalendarTests
    Implements IDisposable

    Private ReadOnly form As Global.Calendar.Calendar
    Private ReadOnly database As SqliteConnection

    Public Sub New()
        ' Each test works in a new, randomly named temp folder. The relative Data Source
        ' Calendar.mdb, used both here and by the form, therefore points at a file that no earlier
        ' test has touched.
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        database = New SqliteConnection("Data Source=Calendar.mdb")
        database.Open()
        ' The schema script is copied beside the test assembly. It runs before the form is
        ' constructed.
        Execute(IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(CalendarTests).Assembly.Location), "Calendar.sql")))
        form = New Global.Calendar.Calendar
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        database.Dispose()
    End Sub

    ''' <summary>
    ''' Each value is bound as an unnamed parameter, in order, to the next ? placeholder. With no
    ''' values, the text runs unchanged, which is how the schema script is executed.
    ''' </summary>
    Private Sub Execute(ByVal sql As String, ParamArray values() As Object)
        Using command As New SqliteCommand(sql, database)
            For Each value As Object In values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub Store(ByVal day As Date, ByVal note As String)
        Execute("INSERT INTO Calendar (CalendarDate, Comments) VALUES (?, ?)", day, note)
    End Sub

    Private Function Stored() As List(Of String)
        Dim rows As New List(Of String)
        Using command As New SqliteCommand("SELECT CalendarDate, Comments FROM Calendar ORDER BY CalendarDate", database)
            Using reader As SqliteDataReader = command.ExecuteReader()
                While reader.Read()
                    ' Rows come back in date order as "yyyy-MM-dd note", with any time part
                    ' dropped. Tests can therefore compare the whole table against one expected
                    ' list.
                    rows.Add(reader.GetDateTime(0).ToString("yyyy-MM-dd") & " " & reader.GetString(1))
                End While
            End Using
        End Using
        Return rows
    End Function

    ''' <summary>The box of a day of the month that begins on first: Monday is column 1.</summary>
    Private Function Box(ByVal first As Date, ByVal day As Integer, Optional ByVal prefix As String = "D") As Control
        ' The expression (DayOfWeek + 6) Mod 7 turns Sunday's 0 into 6 and Monday's 1 into 0. For
        ' a month starting on a Wednesday (3), the offset is (3 + 6) Mod 7 = 2, so day 1 is D3 and
        ' day 10 is D12. The "lblD" prefix picks the matching day-number label instead of the note
        ' box.
        Return form.Controls(prefix & ((first.DayOfWeek + 6) Mod 7 + day))
    End Function

    ''' <summary>Moves the focus from one box to another, as a click on the other box does.</summary>
    Private Sub MoveFocus(ByVal from As Control, ByVal [to] As Control)
        ' Focusing the first box beforehand makes it the control the focus leaves, so its leave
        ' handling runs. DoEvents then handles queued window messages before the test reads the
        ' database.
        from.Focus()
        [to].Focus()
        Application.DoEvents()
    End Sub

    Private Sub Click(ByVal button As String, ByVal times As Integer)
        For i As Integer = 1 To times
            ' PerformClick raises the button's Click event just as a user's click would.
            CType(form.Controls(button), Button).PerformClick()
        Next
    End Sub

    Private Shared Function FirstOfMonth(ByVal months As Integer) As Date
        ' DateSerial rolls an out-of-range month over into the adjacent year. In December, months
        ' = 1 gives month 13, which is January 1 of next year. In January, months = -1 gives month
        ' 0, which is December 1 of last year.
        Return DateSerial(Now.Year, Now.Month + months, 1)
    End Function

    <Fact>
    Public Sub StartShowsTheCurrentMonthWithItsNotes()
        Dim first As Date = FirstOfMonth(0)
        Store(first.AddDays(9), "Dentist at 9")
        form.Show()
        Assert.Equal(Format(Now, "MMMM (yyyy)"), form.Controls("lblDate").Text)
        Assert.Equal("01", Box(first, 1, "lblD").Text)
        Assert.True(Box(first, 1).Visible)
        ' Trim is needed because a shown note can carry the line break that leads it.
        Assert.Equal("Dentist at 9", Box(first, 10).Text.Trim())
    End Sub

    <Fact>
    Public Sub AheadAndBackShowTheNextAndThePreviousMonthWithTheirNotes()
        Store(FirstOfMonth(1).AddDays(4), "Next month")
        Store(FirstOfMonth(-1).AddDays(4), "Last month")
        Store(FirstOfMonth(0).AddDays(8), "This month")
        form.Show()
        Click("Ahead", 1)
        Assert.Equal(Format(FirstOfMonth(1), "MMMM (yyyy)"), form.Controls("lblDate").Text)
        Assert.Equal("Next month", Box(FirstOfMonth(1), 5).Text.Trim())
        ' The box that held this month's 9th never holds next month's 5th.
        Assert.Equal("", Box(FirstOfMonth(0), 9).Text)
        ' Two clicks are needed because the first only returns from next month to this month.
        Click("Back", 2)
        Assert.Equal(Format(FirstOfMonth(-1), "MMMM (yyyy)"), form.Controls("lblDate").Text)
        Assert.Equal("Last month", Box(FirstOfMonth(-1), 5).Text.Trim())
    End Sub

    <Fact>
    Public Sub ANoteIsStoredForItsDateWhenItsBoxLosesFocusAndThenUpdated()
        Dim first As Date = FirstOfMonth(0)
        form.Show()
        Box(first, 17).Text = "Lunch with Ann"
        MoveFocus(Box(first, 17), Box(first, 18))
        ' Box 17 is the 17th, which is first plus 16 days. Leaving the box stores exactly one row,
        ' and editing it again replaces that row rather than adding a second.
        Assert.Equal({first.AddDays(16).ToString("yyyy-MM-dd") & " Lunch with Ann"}, Stored())
        Box(first, 17).Text &= " and Bob"
        MoveFocus(Box(first, 17), Box(first, 18))
        Assert.Equal({first.AddDays(16).ToString("yyyy-MM-dd") & " Lunch with Ann and Bob"}, Stored())
    End Sub

    <Fact>
    Public Sub AClearedBoxDeletesItsRowWhenTheWindowCloses()
        Dim first As Date = FirstOfMonth(0)
        Store(first.AddDays(2), "Keep")
        Store(first.AddDays(3), "Drop")
        form.Show()
        ' Deleting the note's words leaves the line break that leads it.
        Box(first, 4).Text = vbCrLf
        MoveFocus(Box(first, 4), Box(first, 3))
        form.Close()
        Assert.Equal({first.AddDays(2).ToString("yyyy-MM-dd") & " Keep"}, Stored())
    End Sub

    <Fact>
    Public Sub AnEmptiedBoxStaysEmptyWhenItsMonthIsShownAgain()
        Dim first As Date = FirstOfMonth(0)
        Store(first.AddDays(3), "Drop")
        form.Show()
        Box(first, 4).Text = ""
        ' The focus leaves the box for the Ahead button. Going ahead and back then reloads the
        ' month from the database.
        MoveFocus(Box(first, 4), form.Controls("Ahead"))
        Click("Ahead", 1)
        Click("Back", 1)
        Assert.Equal("", Box(first, 4).Text.Trim())
    End Sub

    <Fact>
    Public Sub AMonthStartingOnSundayPutsThe1stInD7AndHidesTheBoxesPastItsEnd()
        Dim months As Integer = 1
        ' The search starts one month ahead, so the form always has to navigate at least once.
        While FirstOfMonth(months).DayOfWeek <> DayOfWeek.Sunday
            months += 1
        End While
        Dim days As Integer = Date.DaysInMonth(FirstOfMonth(months).Year, FirstOfMonth(months).Month)
        form.Show()
        Click("Ahead", months)
        Assert.Equal("01", form.Controls("lblD7").Text)
        Assert.Equal("02", form.Controls("lblD8").Text)
        Assert.False(form.Controls("D6").Visible)
        ' With the 1st in D7, day d sits in box D(6 + d). A 30-day month shows D36 and hides D37
        ' and lblD37.
        Assert.True(form.Controls("D" & (6 + days)).Visible)
        Assert.False(form.Controls("D" & (7 + days)).Visible)
        Assert.False(form.Controls("lblD" & (7 + days)).Visible)
    End Sub

    <Fact>
    Public Sub ANoteForTheSameMonthOfAnotherYearIsNotShown()
        Dim first As Date = FirstOfMonth(0)
        Store(first.AddYears(-1).AddDays(9), "Last year")
        form.Show()
        ' The stored date shares this month and day number but lies a year earlier.
        Assert.Equal("", Box(first, 10).Text)
    End Sub

    <Fact>
    Public Sub AStoredNoteShownAndItsBoxLeftIsStoredUnchanged()
        Dim first As Date = FirstOfMonth(0)
        Store(first.AddDays(4), "Dentist")
        form.Show()
        ' The focus passes through a box that shows a stored note without editing it. The table
        ' must still hold that single, unchanged row.
        MoveFocus(Box(first, 5), Box(first, 6))
        Assert.Equal({first.AddDays(4).ToString("yyyy-MM-dd") & " Dentist"}, Stored())
    End Sub

    <Fact>
    Public Sub ANoteOfThreeCharactersStaysAfterTheWindowCloses()
        Dim first As Date = FirstOfMonth(0)
        form.Show()
        Box(first, 16).Text = "Gym"
        MoveFocus(Box(first, 16), Box(first, 17))
        form.Close()
        Assert.Equal({first.AddDays(15).ToString("yyyy-MM-dd") & " Gym"}, Stored())
    End Sub

    <Fact>
    Public Sub ABoxLeftEmptyStoresNothing()
        Dim first As Date = FirstOfMonth(0)
        form.Show()
        ' Leaving a box that is still empty must insert no row.
        MoveFocus(Box(first, 17), Box(first, 18))
        Assert.Empty(Stored())
    End Sub
End Class
