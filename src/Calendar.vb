''' <summary>
''' One month shown as six rows of seven boxes, Monday first. Box Dn sits in row (n - 1) \ 7, column
''' (n - 1) Mod 7, with lblDn showing its day number and its Tag holding its date.
''' </summary>
Public Class Calendar
    Private ds As New DataSet
    Private da As New OleDb.OleDbDataAdapter
    Private conn As New OleDb.OleDbConnection
    Private dtShownMonth As Date = Now
    ''' <summary>
    ''' dtFirstOfMonth is always the 1st of dtShownMonth's month and drives the grid layout.
    ''' </summary>
    Private dtFirstOfMonth As Date = DateSerial(dtShownMonth.Year, dtShownMonth.Month, 1)


    Private Sub Calendar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Establish connection with the appropriate database
        conn.ConnectionString = My.Settings.CalendarConnectionString

        'Initialize the DataAdapter commands
        da.UpdateCommand = New OleDb.OleDbCommand("UPDATE Calendar SET Comments = @Comments WHERE CalendarDate = @CalendarDate")
        da.UpdateCommand.Connection = conn
        ' OleDb binds parameters by position, not by name, so the Add order must follow the
        ' placeholders in the SQL: Comments, then CalendarDate.
        da.UpdateCommand.Parameters.Add("@Comments", OleDb.OleDbType.VarChar, 500, "Comments")
        da.UpdateCommand.Parameters.Add("@CalendarDate", OleDb.OleDbType.Date, 10, "CalendarDate")

        da.InsertCommand = New OleDb.OleDbCommand("INSERT INTO Calendar( CalendarDate, Comments ) VALUES( @CalendarDate, @Comments )")
        da.InsertCommand.Connection = conn
        ' Here the order is CalendarDate, then Comments, to match the INSERT column list.
        da.InsertCommand.Parameters.Add("@CalendarDate", OleDb.OleDbType.Date, 10, "CalendarDate")
        da.InsertCommand.Parameters.Add("@Comments", OleDb.OleDbType.VarChar, 500, "Comments")

        da.DeleteCommand = New OleDb.OleDbCommand("DELETE * FROM Calendar WHERE CalendarDate = @CalendarDate")
        da.DeleteCommand.Connection = conn
        da.DeleteCommand.Parameters.Add("@CalendarDate", OleDb.OleDbType.Date, 10, "CalendarDate")

        'Show what month and year it is
        lblDate.Text = Format(dtShownMonth, "MMMM (yyyy)")
        ' FormatCalendar must run first because FillFields matches rows to boxes by the Tags it
        ' sets.
        FormatCalendar()
        FillFields()
    End Sub


    Private Sub Ahead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ahead.Click
        ' AddMonths clamps the day: 31 January plus one month is 28 or 29 February, and the next
        ' step gives 28 March. The drift is harmless because only month and year are read.
        dtShownMonth = dtShownMonth.AddMonths(1)
        dtFirstOfMonth = DateSerial(dtShownMonth.Year, dtShownMonth.Month, 1)
        lblDate.Text = Format(dtShownMonth, "MMMM (yyyy)")
        FormatCalendar()
        FillFields()
    End Sub

    Private Sub Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Back.Click
        dtShownMonth = dtShownMonth.AddMonths(-1)
        dtFirstOfMonth = DateSerial(dtShownMonth.Year, dtShownMonth.Month, 1)
        lblDate.Text = Format(dtShownMonth, "MMMM (yyyy)")
        FormatCalendar()
        FillFields()
    End Sub

    Private Sub FormatCalendar()
        Dim c As Control
        Dim intDayOfWeek As Integer
        Dim dtRowTwoStart As Date

        'Hide everything on the form
        For Each c In Controls
            ' Hiding does not clear Tag, so boxes left hidden keep dates from an earlier month.
            If TypeOf c Is RichTextBox Or TypeOf c Is Label Then
                c.Visible = False
            End If
        Next
        'Unhide the top row, everything but the dates and the text boxes
        lblMonday.Visible = True
        lblTuesday.Visible = True
        lblWednesday.Visible = True
        lblThursday.Visible = True
        lblFriday.Visible = True
        lblSaturday.Visible = True
        lblSunday.Visible = True
        lblDate.Visible = True
        ' DayOfWeek counts Sunday as 0 and Monday as 1, and the grid starts on Monday, so top-row
        ' box n matches DayOfWeek n from Monday to Saturday. Sunday has no box 0, so a month
        ' starting on Sunday goes to D7, the last column.
        If dtFirstOfMonth.DayOfWeek = DayOfWeek.Sunday Then
            'Initialize the weird case where we start on Sunday for lblD7 and D7
            With lblD7
                .Visible = True
                .Text = Format(dtFirstOfMonth, "dd")
            End With
            D7.Visible = True
            ' dtRowTwoStart always holds the date shown in D8, the first box of row two.
            dtRowTwoStart = dtFirstOfMonth.AddDays(1)
            D7.Tag = dtFirstOfMonth
        Else
            For Each c In Controls
                'If the control is a label, turn on the dates
                If TypeOf c Is Label Then
                    'Initialize the beginning of every row in the calendar so we can add 7 easily each time
                    For intDayOfWeek = dtFirstOfMonth.DayOfWeek To 7
                        If c.Name = "lblD" & intDayOfWeek Then
                            With c
                                .Visible = True
                                .Text = Format(dtFirstOfMonth.AddDays(intDayOfWeek - dtFirstOfMonth.DayOfWeek), "dd")
                            End With
                        End If
                        ' 8 - DayOfWeek days after the 1st is the following Monday; for Wednesday
                        ' the 1st that is the 6th. For a Sunday start this would give 8, which is
                        ' why the Sunday branch sets it separately.
                        dtRowTwoStart = dtFirstOfMonth.AddDays(7 - dtFirstOfMonth.DayOfWeek + 1)
                    Next
                    'If the control is a rtb, turn on the rtb and set intDayOfWeek to the beginning of the first row in the calendar
                ElseIf TypeOf c Is RichTextBox Then
                    For intDayOfWeek = dtFirstOfMonth.DayOfWeek To 7
                        If c.Name = "D" & intDayOfWeek Then
                            With c
                                .Visible = True
                                .Tag = dtFirstOfMonth.AddDays(intDayOfWeek - dtFirstOfMonth.DayOfWeek)
                            End With
                        End If
                    Next
                End If
            Next
        End If

        For Each c In Controls
            If TypeOf c Is Label Then
                'For every Label except the first row
                For intDayOfWeek = 8 To 42
                    ' Box n from 8 to 42 shows dtRowTwoStart plus n - 8 days, but only while still
                    ' in the shown month, so boxes past its last day stay hidden.
                    If c.Name = "lblD" & intDayOfWeek AndAlso DatePart("m", dtRowTwoStart.AddDays(intDayOfWeek - 8)) = DatePart("m", dtShownMonth) Then
                        With c
                            .Visible = True
                            .Text = Format(dtRowTwoStart.AddDays(intDayOfWeek - 8), "dd")
                        End With
                    End If
                Next
            ElseIf TypeOf c Is RichTextBox Then
                For intDayOfWeek = 8 To 42
                    If c.Name = "D" & intDayOfWeek AndAlso DatePart("m", dtRowTwoStart.AddDays(intDayOfWeek - 8)) = DatePart("m", dtShownMonth) Then
                        With c
                            .Visible = True
                            .Tag = dtRowTwoStart.AddDays(intDayOfWeek - 8)
                        End With
                    End If
                Next
            End If
        Next

    End Sub

    Private Sub FillFields()
        Dim c As Control
        Dim intDayOfWeek As Integer
        Dim intRowNumber As Integer

        ' The filter uses the month number only, so rows from that month in any year are loaded.
        ' Only those whose date equals a box Tag are shown.
        da.SelectCommand = New OleDb.OleDbCommand("SELECT CalendarDate, Comments FROM Calendar WHERE Month(CalendarDate) = " & Month(dtShownMonth))
        da.SelectCommand.Connection = conn

        conn.Open()
        ' Clearing first drops the previous month's rows. UpdateCalendar and DeleteRecord rely on
        ' Tables(0), which the first Fill from Calendar_Load creates.
        ds.Clear()
        da.Fill(ds)

        For Each c In Controls
            If TypeOf c Is RichTextBox Then
                ' Clear every box first so a day with no row shows empty instead of earlier text.
                c.Text = ""
            End If
        Next

        For Each c In Controls
            For intRowNumber = 0 To ds.Tables(0).Rows.Count - 1
                For intDayOfWeek = 1 To 42
                    If c.Name = "D" & intDayOfWeek Then
                        ' The match is on the full date, so a stored CalendarDate with a time of
                        ' day never matches a box, whose Tag is a midnight date.
                        If c.Tag = ds.Tables(0).Rows(intRowNumber).Item("CalendarDate").ToString Then
                            ' The note is shown after a leading line break, which UpdateCalendar
                            ' drops again when it saves the box.
                            c.Text = vbCrLf & ds.Tables(0).Rows(intRowNumber).Item("Comments").ToString
                        End If
                    End If
                Next
            Next
        Next

        conn.Close()
    End Sub

    ''' <summary>
    ''' Save a box's text, less its leading line breaks, into the row for its Tag date, adding the
    ''' row if none is loaded. An empty box empties its loaded row and adds none.
    ''' </summary>
    Private Sub UpdateCalendar(ByVal rtb As RichTextBox)
        Dim blnAddRow As Boolean
        Dim row As DataRow
        Dim Counter As Integer

        'Add a row only if the textbox has text
        blnAddRow = rtb.TextLength > 0
        'Find the current row and update it, even to empty
        For Counter = 0 To ds.Tables(0).Rows.Count - 1
            If ds.Tables(0).Rows(Counter).Item("CalendarDate").ToString = rtb.Tag Then
                row = ds.Tables(0).Rows(Counter)
                row.BeginEdit()
                row("Comments") = rtb.Text.TrimStart(vbCr, vbLf)
                row.EndEdit()
                'Don't add anything
                blnAddRow = False
            End If
        Next
        'Add the record if it was not in the table
        If blnAddRow Then
            row = ds.Tables(0).NewRow()
            row("Comments") = rtb.Text.TrimStart(vbCr, vbLf)
            row("CalendarDate") = rtb.Tag
            ds.Tables(0).Rows.Add(row)
        End If

        ' Update(ds) writes the table named "Table" that Fill created, choosing INSERT, UPDATE or
        ' DELETE by each row's state.
        da.Update(ds)
        ds.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Mark every loaded row for the given date deleted, then write. Only rows loaded for the shown
    ''' month can match; a date with no loaded row does nothing.
    ''' </summary>
    Private Sub DeleteRecord(ByVal tag As Date)
        Dim row As DataRow
        Dim intRowCounter As Integer

        'For each row
        For intRowCounter = 0 To ds.Tables(0).Rows.Count - 1

            ' Rows are only marked here and are removed by AcceptChanges after the loop, so Count
            ' and the indexes stay fixed during it.
            If ds.Tables(0).Rows(intRowCounter).Item("CalendarDate") = tag Then
                row = ds.Tables(0).Rows(intRowCounter)
                row.Delete()
            End If

        Next

        da.Update(ds)
        ds.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Every box saves when it loses focus. Clearing a box does not delete its row until the form
    ''' closes.
    ''' </summary>
    Private Sub D1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D1.LostFocus
        UpdateCalendar(D1)
    End Sub

    Private Sub D2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D2.LostFocus
        UpdateCalendar(D2)
    End Sub

    Private Sub D3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D3.LostFocus
        UpdateCalendar(D3)
    End Sub
    Private Sub D4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D4.LostFocus
        UpdateCalendar(D4)
    End Sub
    Private Sub D5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D5.LostFocus
        UpdateCalendar(D5)
    End Sub
    Private Sub D6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D6.LostFocus
        UpdateCalendar(D6)
    End Sub
    Private Sub D7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D7.LostFocus
        UpdateCalendar(D7)
    End Sub
    Private Sub D8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D8.LostFocus
        UpdateCalendar(D8)
    End Sub
    Private Sub D9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D9.LostFocus
        UpdateCalendar(D9)
    End Sub
    Private Sub D10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D10.LostFocus
        UpdateCalendar(D10)
    End Sub
    Private Sub D11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D11.LostFocus
        UpdateCalendar(D11)
    End Sub
    Private Sub D12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D12.LostFocus
        UpdateCalendar(D12)
    End Sub
    Private Sub D13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D13.LostFocus
        UpdateCalendar(D13)
    End Sub
    Private Sub D14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D14.LostFocus
        UpdateCalendar(D14)
    End Sub
    Private Sub D15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D15.LostFocus
        UpdateCalendar(D15)
    End Sub
    Private Sub D16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D16.LostFocus
        UpdateCalendar(D16)
    End Sub
    Private Sub D17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D17.LostFocus
        UpdateCalendar(D17)
    End Sub
    Private Sub D18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D18.LostFocus
        UpdateCalendar(D18)
    End Sub
    Private Sub D19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D19.LostFocus
        UpdateCalendar(D19)
    End Sub
    Private Sub D20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D20.LostFocus
        UpdateCalendar(D20)
    End Sub
    Private Sub D21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D21.LostFocus
        UpdateCalendar(D21)
    End Sub
    Private Sub D22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D22.LostFocus
        UpdateCalendar(D22)
    End Sub
    Private Sub D23_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D23.LostFocus
        UpdateCalendar(D23)
    End Sub
    Private Sub D24_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D24.LostFocus
        UpdateCalendar(D24)
    End Sub
    Private Sub D25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D25.LostFocus
        UpdateCalendar(D25)
    End Sub
    Private Sub D26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D26.LostFocus
        UpdateCalendar(D26)
    End Sub
    Private Sub D27_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D27.LostFocus
        UpdateCalendar(D27)
    End Sub
    Private Sub D28_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D28.LostFocus
        UpdateCalendar(D28)
    End Sub
    Private Sub D29_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D29.LostFocus
        UpdateCalendar(D29)
    End Sub
    Private Sub D30_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D30.LostFocus
        UpdateCalendar(D30)
    End Sub
    Private Sub D31_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D31.LostFocus
        UpdateCalendar(D31)
    End Sub
    Private Sub D32_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D32.LostFocus
        UpdateCalendar(D32)
    End Sub
    Private Sub D33_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D33.LostFocus
        UpdateCalendar(D33)
    End Sub
    Private Sub D34_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D34.LostFocus
        UpdateCalendar(D34)
    End Sub
    Private Sub D35_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D35.LostFocus
        UpdateCalendar(D35)
    End Sub
    Private Sub D36_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D36.LostFocus
        UpdateCalendar(D36)
    End Sub
    Private Sub D37_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D37.LostFocus
        UpdateCalendar(D37)
    End Sub
    Private Sub D38_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D38.LostFocus
        UpdateCalendar(D38)
    End Sub
    Private Sub D39_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D39.LostFocus
        UpdateCalendar(D39)
    End Sub
    Private Sub D40_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D40.LostFocus
        UpdateCalendar(D40)
    End Sub
    Private Sub D41_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D41.LostFocus
        UpdateCalendar(D41)
    End Sub
    Private Sub D42_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles D42.LostFocus
        UpdateCalendar(D42)
    End Sub

    ''' <summary>
    ''' On closing, delete the row of each box whose text is blank: empty, or only line breaks and
    ''' spaces, such as the leading line break from FillFields.
    ''' </summary>
    Private Sub Calendar_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Dim c As Control
        Dim intIterator As Integer

        'If the text of a RichTextBox is just a line break with the tag of the date, then delete it from the database
        For Each c In Controls
            For intIterator = 1 To 42
                If c.Name = "D" & intIterator Then
                    If c.Text.Trim().Length = 0 Then
                        ' Hidden boxes are empty too, so their Tags are passed as well. A box
                        ' never tagged passes Nothing, which becomes the default Date and matches
                        ' no row.
                        DeleteRecord(c.Tag)
                    End If
                End If
            Next
        Next

        'Release all database connections etc.
        ds.Dispose()
        da.Dispose()
        conn.Close()
        conn.Dispose()
        Dispose()
    End Sub

End Class
