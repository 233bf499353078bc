' Stores the form's contents when Save is clicked: a connection settings line, numbered label and
' text pairs, the chosen language, and one row in the Report table of a Jet database. Save_Click
' writes the Config files first and the database last, inside one transaction, then closes the
' form. Boxes _TextPN_2 to _TextPN_33 pair by number with labels _LabelPS_2 to _LabelPS_33, and
' that number fixes the field order in each file line and the column order in each INSERT. When
' every box is blank, only label text reaches the database; otherwise the GroupList text decides
' whether typed text or label text is stored.
Partial Public Class Translation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in a fixed order: settings file, emptied treport and language files, then one of two
    ''' paths chosen by whether any _TextPN box holds text. The files are not restored if a later
    ''' step fails; only the database transaction is rolled back.
    ''' </summary>
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        Dim tCon As New ADODB.Connection
        Dim tCmd As New ADODB.Command
        Dim sLine, sAccess, sCon, SqlStr As String
        ' Starts False, so a failure before the quote doubling leaves the boxes untouched in
        ' SaveFailed.
        Dim bDoubled As Boolean

        ' A failing file or database step stops the save: SaveFailed below shows the error and
        ' keeps the form open, and the Report change is rolled back so the earlier row stays.
        On Error GoTo SaveFailed
        ' This is restored to the default cursor on every exit path.
        Cursor = Cursors.WaitCursor

        'Save SQL Changes
        FileOpen(2, App_Path() & "Config\sqlsetting", OpenMode.Output)
        ' The settings line is the Access flag followed by the five trimmed boxes, so with
        ' AccessSel checked and boxes a to e it reads 1|a|b|c|d|e.
        sAccess = ""
        If AccessSel.Checked = True Then
            sAccess = "1"
        Else
            sAccess = "0"
        End If
        PrintLine(2, sAccess & "|" & Trim(TextBox1.Text) & "|" & Trim(TextBox2.Text) & "|" & _
            Trim(TextBox3.Text) & "|" & Trim(TextBox4.Text) & "|" & Trim(TextBox5.Text))
        FileClose(2)

        'Change Values
        FileOpen(1, App_Path() & "Config\treport", OpenMode.Output)
        FileClose(1)

        FileOpen(3, App_Path() & "Config\language", OpenMode.Output)
        FileClose(3)

        ' The Then part is empty on purpose: any non-blank box among 2 to 33 skips ahead to the
        ' full save, and only a form with all 32 boxes blank takes the Else path.
        If (Trim(_TextPN_2.Text) <> "") Or (Trim(_TextPN_3.Text) <> "") Or _
            (Trim(_TextPN_4.Text) <> "") Or _
            (Trim(_TextPN_5.Text) <> "") Or (Trim(_TextPN_6.Text) <> "") Or _
            (Trim(_TextPN_7.Text) <> "") Or (Trim(_TextPN_8.Text) <> "") Or _
            (Trim(_TextPN_9.Text) <> "") Or (Trim(_TextPN_10.Text) <> "") Or _
            (Trim(_TextPN_11.Text) <> "") Or (Trim(_TextPN_12.Text) <> "") Or _
            (Trim(_TextPN_13.Text) <> "") Or (Trim(_TextPN_14.Text) <> "") Or _
            (Trim(_TextPN_15.Text) <> "") Or (Trim(_TextPN_16.Text) <> "") Or _
            (Trim(_TextPN_17.Text) <> "") Or (Trim(_TextPN_18.Text) <> "") Or _
            (Trim(_TextPN_19.Text) <> "") Or (Trim(_TextPN_20.Text) <> "") Or _
            (Trim(_TextPN_21.Text) <> "") Or (Trim(_TextPN_22.Text) <> "") Or _
            (Trim(_TextPN_23.Text) <> "") Or (Trim(_TextPN_24.Text) <> "") Or _
            (Trim(_TextPN_25.Text) <> "") Or (Trim(_TextPN_26.Text) <> "") Or _
            (Trim(_TextPN_27.Text) <> "") Or (Trim(_TextPN_28.Text) <> "") Or _
            (Trim(_TextPN_29.Text) <> "") Or (Trim(_TextPN_30.Text) <> "") Or _
            (Trim(_TextPN_31.Text) <> "") Or (Trim(_TextPN_32.Text) <> "") Or _
            (Trim(_TextPN_33.Text) <> "") Then
        Else
            'Report Communicator
            sCon = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
            ' The database path is fixed and does not depend on App_Path, unlike the Config files.
            sCon = sCon & "C:\Temp\report.mdb"
            tCon.ConnectionString = sCon
            tCon.Open()
            ' The transaction starts before the DELETE, so a failing INSERT lets SaveFailed roll
            ' back and keep the earlier row.
            tCon.BeginTrans()
            ' Removing every row first means the table holds just the single row inserted below
            ' once the commit succeeds.
            SqlStr = "DELETE * FROM Report"
            tCmd.CommandText = SqlStr
            tCmd.ActiveConnection = tCon
            tCmd.Execute()
            'Create SQL Statement
            SqlStr = "INSERT INTO Report (PrintedDate, LastModified, ReportDescription, Total, Computerr, Documentr, Printerr, Plotter, SquareFeet, Client, Userr, " & _
                "Submitted, Dater, Pagesr, Duplexr, Colorr, Savings, Costr, Groupr, PaperWidthr, PaperLengthr, PaperSizer, SumofTotalPages, SumofTotalSquareFeet, byr, Graph, " & _
                "PrintedJobsCostTopFive, PrintedJobsCostSummary, PrintedJobsCostDetail, DeletedJobsSavingsSummary, DeletedJobsSavingsDetail, Customized) " & _
                "Values ('" & Trim(_LabelPS_2.Text) & "', '" & Trim(_LabelPS_3.Text) & "', '" & Trim(_LabelPS_4.Text) & "', '" & Trim(_LabelPS_5.Text) & "', '" & _
                Trim(_LabelPS_6.Text) & "', '" & Trim(_LabelPS_7.Text) & "', '" & Trim(_LabelPS_8.Text) & "', '" & Trim(_LabelPS_9.Text) & "', '" & Trim(_LabelPS_10.Text) & "', '" & _
                Trim(_LabelPS_11.Text) & "', '" & Trim(_LabelPS_12.Text) & "', '" & Trim(_LabelPS_13.Text) & "', '" & Trim(_LabelPS_14.Text) & "', '" & Trim(_LabelPS_15.Text) & "', '" & _
                Trim(_LabelPS_16.Text) & "', '" & Trim(_LabelPS_17.Text) & "', '" & Trim(_LabelPS_18.Text) & "', '" & Trim(_LabelPS_19.Text) & "', '" & Trim(_LabelPS_20.Text) & "', '" & _
                Trim(_LabelPS_21.Text) & "', '" & Trim(_LabelPS_22.Text) & "', '" & Trim(_LabelPS_23.Text) & "', '" & Trim(_LabelPS_24.Text) & "', '" & Trim(_LabelPS_25.Text) & "', '" & _
                Trim(_LabelPS_26.Text) & "', '" & Trim(_LabelPS_27.Text) & "', '" & Trim(_LabelPS_28.Text) & "', '" & Trim(_LabelPS_29.Text) & "', '" & _
                Trim(_LabelPS_30.Text) & "', '" & Trim(_LabelPS_31.Text) & "', '" & Trim(_LabelPS_32.Text) & "', '" & Trim(_LabelPS_33.Text) & "')"
            tCmd.CommandText = SqlStr
            tCmd.ActiveConnection = tCon
            tCmd.Execute()
            tCon.CommitTrans()

            ' The command is released before the connection is closed and released.
            tCmd = Nothing
            tCon.Close()
            tCon.ConnectionString = Nothing
            tCon = Nothing

            Cursor = Cursors.Default 'vbDefault
            ' Exit Sub after Close keeps control from running the full save or falling into
            ' SaveFailed.
            Me.Close()

            Exit Sub
        End If

        ' An empty or English choice writes no language file of its own, and English text is taken
        ' from the labels instead.
        If (GroupList.Text <> "") And (GroupList.Text <> "English") Then
            sLine = ""
            ' The chosen group text is used as the file name under Config, so each list item must
            ' be a valid file name.
            FileOpen(1, App_Path() & "Config\" & GroupList.Text, OpenMode.Output)
            ' The line has 32 fields and 31 separators in box order 2 to 33; a blank box leaves an
            ' empty field, as in a||c.
            sLine = sLine & Trim(_TextPN_2.Text) & "|" & Trim(_TextPN_3.Text) & "|" & Trim(_TextPN_4.Text) & "|" & _
                Trim(_TextPN_5.Text) & "|" & Trim(_TextPN_6.Text) & "|" & Trim(_TextPN_7.Text) & "|" & _
                Trim(_TextPN_8.Text) & "|" & Trim(_TextPN_9.Text) & "|" & Trim(_TextPN_10.Text) & "|" & _
                Trim(_TextPN_11.Text) & "|" & Trim(_TextPN_12.Text) & "|" & Trim(_TextPN_13.Text) & "|" & Trim(_TextPN_14.Text) & "|" & _
                Trim(_TextPN_15.Text) & "|" & Trim(_TextPN_16.Text) & "|" & Trim(_TextPN_17.Text) & "|" & Trim(_TextPN_18.Text) & "|" & _
                Trim(_TextPN_19.Text) & "|" & Trim(_TextPN_20.Text) & "|" & Trim(_TextPN_21.Text) & "|" & Trim(_TextPN_22.Text) & "|" & _
                Trim(_TextPN_23.Text) & "|" & Trim(_TextPN_24.Text) & "|" & Trim(_TextPN_25.Text) & "|" & Trim(_TextPN_26.Text) & "|" & _
                Trim(_TextPN_27.Text) & "|" & Trim(_TextPN_28.Text) & "|" & Trim(_TextPN_29.Text) & "|" & Trim(_TextPN_30.Text) & "|" & _
                Trim(_TextPN_31.Text) & "|" & Trim(_TextPN_32.Text) & "|" & Trim(_TextPN_33.Text)
            PrintLine(1, sLine)
            FileClose(1)
        End If

        ' Append follows the truncation above, so treport ends up holding only these 32 lines.
        FileOpen(1, App_Path() & "Config\treport", OpenMode.Append)
        ' Each line is number, label text, typed text; label A with box B gives 2|A|B for row 2.
        PrintLine(1, "2|" & Trim(_LabelPS_2.Text) & "|" & Trim(_TextPN_2.Text))
        PrintLine(1, "3|" & Trim(_LabelPS_3.Text) & "|" & Trim(_TextPN_3.Text))
        PrintLine(1, "4|" & Trim(_LabelPS_4.Text) & "|" & Trim(_TextPN_4.Text))
        PrintLine(1, "5|" & Trim(_LabelPS_5.Text) & "|" & Trim(_TextPN_5.Text))
        PrintLine(1, "6|" & Trim(_LabelPS_6.Text) & "|" & Trim(_TextPN_6.Text))
        PrintLine(1, "7|" & Trim(_LabelPS_7.Text) & "|" & Trim(_TextPN_7.Text))
        PrintLine(1, "8|" & Trim(_LabelPS_8.Text) & "|" & Trim(_TextPN_8.Text))
        PrintLine(1, "9|" & Trim(_LabelPS_9.Text) & "|" & Trim(_TextPN_9.Text))
        PrintLine(1, "10|" & Trim(_LabelPS_10.Text) & "|" & Trim(_TextPN_10.Text))
        PrintLine(1, "11|" & Trim(_LabelPS_11.Text) & "|" & Trim(_TextPN_11.Text))
        PrintLine(1, "12|" & Trim(_LabelPS_12.Text) & "|" & Trim(_TextPN_12.Text))
        PrintLine(1, "13|" & Trim(_LabelPS_13.Text) & "|" & Trim(_TextPN_13.Text))
        PrintLine(1, "14|" & Trim(_LabelPS_14.Text) & "|" & Trim(_TextPN_14.Text))
        PrintLine(1, "15|" & Trim(_LabelPS_15.Text) & "|" & Trim(_TextPN_15.Text))
        PrintLine(1, "16|" & Trim(_LabelPS_16.Text) & "|" & Trim(_TextPN_16.Text))
        PrintLine(1, "17|" & Trim(_LabelPS_17.Text) & "|" & Trim(_TextPN_17.Text))
        PrintLine(1, "18|" & Trim(_LabelPS_18.Text) & "|" & Trim(_TextPN_18.Text))
        PrintLine(1, "19|" & Trim(_LabelPS_19.Text) & "|" & Trim(_TextPN_19.Text))
        PrintLine(1, "20|" & Trim(_LabelPS_20.Text) & "|" & Trim(_TextPN_20.Text))
        PrintLine(1, "21|" & Trim(_LabelPS_21.Text) & "|" & Trim(_TextPN_21.Text))
        PrintLine(1, "22|" & Trim(_LabelPS_22.Text) & "|" & Trim(_TextPN_22.Text))
        PrintLine(1, "23|" & Trim(_LabelPS_23.Text) & "|" & Trim(_TextPN_23.Text))
        PrintLine(1, "24|" & Trim(_LabelPS_24.Text) & "|" & Trim(_TextPN_24.Text))
        PrintLine(1, "25|" & Trim(_LabelPS_25.Text) & "|" & Trim(_TextPN_25.Text))
        PrintLine(1, "26|" & Trim(_LabelPS_26.Text) & "|" & Trim(_TextPN_26.Text))
        PrintLine(1, "27|" & Trim(_LabelPS_27.Text) & "|" & Trim(_TextPN_27.Text))
        PrintLine(1, "28|" & Trim(_LabelPS_28.Text) & "|" & Trim(_TextPN_28.Text))
        PrintLine(1, "29|" & Trim(_LabelPS_29.Text) & "|" & Trim(_TextPN_29.Text))
        PrintLine(1, "30|" & Trim(_LabelPS_30.Text) & "|" & Trim(_TextPN_30.Text))
        PrintLine(1, "31|" & Trim(_LabelPS_31.Text) & "|" & Trim(_TextPN_31.Text))
        PrintLine(1, "32|" & Trim(_LabelPS_32.Text) & "|" & Trim(_TextPN_32.Text))
        PrintLine(1, "33|" & Trim(_LabelPS_33.Text) & "|" & Trim(_TextPN_33.Text))

        ' Single quotes are doubled only after both files are written. This way the files hold the
        ' raw text, while the SQL literals built from these boxes below get escaped quotes. Moving
        ' this block earlier would write doubled quotes into the files. The box text itself is
        ' changed: the form closes at the end, or SaveFailed halves the quotes again.
        If InStr(Trim(_TextPN_2.Text), "'") <> 0 Then _TextPN_2.Text = Replace(Trim(_TextPN_2.Text), "'", "''")
        If InStr(Trim(_TextPN_3.Text), "'") <> 0 Then _TextPN_3.Text = Replace(Trim(_TextPN_3.Text), "'", "''")
        If InStr(Trim(_TextPN_4.Text), "'") <> 0 Then _TextPN_4.Text = Replace(Trim(_TextPN_4.Text), "'", "''")
        If InStr(Trim(_TextPN_5.Text), "'") <> 0 Then _TextPN_5.Text = Replace(Trim(_TextPN_5.Text), "'", "''")
        If InStr(Trim(_TextPN_6.Text), "'") <> 0 Then _TextPN_6.Text = Replace(Trim(_TextPN_6.Text), "'", "''")
        If InStr(Trim(_TextPN_7.Text), "'") <> 0 Then _TextPN_7.Text = Replace(Trim(_TextPN_7.Text), "'", "''")
        If InStr(Trim(_TextPN_8.Text), "'") <> 0 Then _TextPN_8.Text = Replace(Trim(_TextPN_8.Text), "'", "''")
        If InStr(Trim(_TextPN_9.Text), "'") <> 0 Then _TextPN_9.Text = Replace(Trim(_TextPN_9.Text), "'", "''")
        If InStr(Trim(_TextPN_10.Text), "'") <> 0 Then _TextPN_10.Text = Replace(Trim(_TextPN_10.Text), "'", "''")
        If InStr(Trim(_TextPN_11.Text), "'") <> 0 Then _TextPN_11.Text = Replace(Trim(_TextPN_11.Text), "'", "''")
        If InStr(Trim(_TextPN_12.Text), "'") <> 0 Then _TextPN_12.Text = Replace(Trim(_TextPN_12.Text), "'", "''")
        If InStr(Trim(_TextPN_13.Text), "'") <> 0 Then _TextPN_13.Text = Replace(Trim(_TextPN_13.Text), "'", "''")
        If InStr(Trim(_TextPN_14.Text), "'") <> 0 Then _TextPN_14.Text = Replace(Trim(_TextPN_14.Text), "'", "''")
        If InStr(Trim(_TextPN_15.Text), "'") <> 0 Then _TextPN_15.Text = Replace(Trim(_TextPN_15.Text), "'", "''")
        If InStr(Trim(_TextPN_16.Text), "'") <> 0 Then _TextPN_16.Text = Replace(Trim(_TextPN_16.Text), "'", "''")
        If InStr(Trim(_TextPN_17.Text), "'") <> 0 Then _TextPN_17.Text = Replace(Trim(_TextPN_17.Text), "'", "''")
        If InStr(Trim(_TextPN_18.Text), "'") <> 0 Then _TextPN_18.Text = Replace(Trim(_TextPN_18.Text), "'", "''")
        If InStr(Trim(_TextPN_19.Text), "'") <> 0 Then _TextPN_19.Text = Replace(Trim(_TextPN_19.Text), "'", "''")
        If InStr(Trim(_TextPN_20.Text), "'") <> 0 Then _TextPN_20.Text = Replace(Trim(_TextPN_20.Text), "'", "''")
        If InStr(Trim(_TextPN_21.Text), "'") <> 0 Then _TextPN_21.Text = Replace(Trim(_TextPN_21.Text), "'", "''")
        If InStr(Trim(_TextPN_22.Text), "'") <> 0 Then _TextPN_22.Text = Replace(Trim(_TextPN_22.Text), "'", "''")
        If InStr(Trim(_TextPN_23.Text), "'") <> 0 Then _TextPN_23.Text = Replace(Trim(_TextPN_23.Text), "'", "''")
        If InStr(Trim(_TextPN_24.Text), "'") <> 0 Then _TextPN_24.Text = Replace(Trim(_TextPN_24.Text), "'", "''")
        If InStr(Trim(_TextPN_25.Text), "'") <> 0 Then _TextPN_25.Text = Replace(Trim(_TextPN_25.Text), "'", "''")
        If InStr(Trim(_TextPN_26.Text), "'") <> 0 Then _TextPN_26.Text = Replace(Trim(_TextPN_26.Text), "'", "''")
        If InStr(Trim(_TextPN_27.Text), "'") <> 0 Then _TextPN_27.Text = Replace(Trim(_TextPN_27.Text), "'", "''")
        If InStr(Trim(_TextPN_28.Text), "'") <> 0 Then _TextPN_28.Text = Replace(Trim(_TextPN_28.Text), "'", "''")
        If InStr(Trim(_TextPN_29.Text), "'") <> 0 Then _TextPN_29.Text = Replace(Trim(_TextPN_29.Text), "'", "''")
        If InStr(Trim(_TextPN_30.Text), "'") <> 0 Then _TextPN_30.Text = Replace(Trim(_TextPN_30.Text), "'", "''")
        If InStr(Trim(_TextPN_31.Text), "'") <> 0 Then _TextPN_31.Text = Replace(Trim(_TextPN_31.Text), "'", "''")
        If InStr(Trim(_TextPN_32.Text), "'") <> 0 Then _TextPN_32.Text = Replace(Trim(_TextPN_32.Text), "'", "''")
        If InStr(Trim(_TextPN_33.Text), "'") <> 0 Then _TextPN_33.Text = Replace(Trim(_TextPN_33.Text), "'", "''")
        ' Set only after all 32 boxes are processed; SaveFailed checks it to undo the doubling.
        bDoubled = True
        ' treport stayed open during the quote doubling and is closed only here.
        FileClose(1)

        FileOpen(3, App_Path() & "Config\language", OpenMode.Output)
        ' The file holds one line: the group text with a trailing separator, such as German| for
        ' German, or just | when nothing is chosen.
        PrintLine(3, GroupList.Text & "|")
        FileClose(3)

        'Report Communicator
        sCon = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
        ' The same database and one-transaction pattern as the all-blank path, so a failure here
        ' rolls back the DELETE as well.
        sCon = sCon & "C:\Temp\report.mdb"
        tCon.ConnectionString = sCon
        tCon.Open()
        tCon.BeginTrans()
        SqlStr = "DELETE * FROM Report"
        tCmd.CommandText = SqlStr
        tCmd.ActiveConnection = tCon
        tCmd.Execute()
        ' Same test as the language file step: a non-English choice stores the typed, now
        ' quote-escaped text, while empty or English stores label text.
        If GroupList.Text <> "" And GroupList.Text <> "English" Then
            ' Typed box n fills the (n-1)th column, matching the label order used in the Else
            ' branch.
            SqlStr = "INSERT INTO Report (PrintedDate, LastModified, ReportDescription, Total, Computerr, Documentr, Printerr, Plotter, SquareFeet, Client, Userr, " & _
                "Submitted, Dater, Pagesr, Duplexr, Colorr, Savings, Costr, Groupr, PaperWidthr, PaperLengthr, PaperSizer, SumofTotalPages, SumofTotalSquareFeet, byr, Graph, " & _
                "PrintedJobsCostTopFive, PrintedJobsCostSummary, PrintedJobsCostDetail, DeletedJobsSavingsSummary, DeletedJobsSavingsDetail, Customized) " & _
                "Values ('" & Trim(_TextPN_2.Text) & "', '" & Trim(_TextPN_3.Text) & "', '" & Trim(_TextPN_4.Text) & "', '" & Trim(_TextPN_5.Text) & "', '" & _
                Trim(_TextPN_6.Text) & "', '" & Trim(_TextPN_7.Text) & "', '" & Trim(_TextPN_8.Text) & "', '" & Trim(_TextPN_9.Text) & "', '" & Trim(_TextPN_10.Text) & "', '" & _
                Trim(_TextPN_11.Text) & "', '" & Trim(_TextPN_12.Text) & "', '" & Trim(_TextPN_13.Text) & "', '" & Trim(_TextPN_14.Text) & "', '" & Trim(_TextPN_15.Text) & "', '" & _
                Trim(_TextPN_16.Text) & "', '" & Trim(_TextPN_17.Text) & "', '" & Trim(_TextPN_18.Text) & "', '" & Trim(_TextPN_19.Text) & "', '" & Trim(_TextPN_20.Text) & "', '" & _
                Trim(_TextPN_21.Text) & "', '" & Trim(_TextPN_22.Text) & "', '" & Trim(_TextPN_23.Text) & "', '" & Trim(_TextPN_24.Text) & "', '" & Trim(_TextPN_25.Text) & "', '" & _
                Trim(_TextPN_26.Text) & "', '" & Trim(_TextPN_27.Text) & "', '" & Trim(_TextPN_28.Text) & "', '" & Trim(_TextPN_29.Text) & "', '" & _
                Trim(_TextPN_30.Text) & "', '" & Trim(_TextPN_31.Text) & "', '" & Trim(_TextPN_32.Text) & "', '" & Trim(_TextPN_33.Text) & "')"
        Else
            'Create SQL Statement
            SqlStr = "INSERT INTO Report (PrintedDate, LastModified, ReportDescription, Total, Computerr, Documentr, Printerr, Plotter, SquareFeet, Client, Userr, " & _
                "Submitted, Dater, Pagesr, Duplexr, Colorr, Savings, Costr, Groupr, PaperWidthr, PaperLengthr, PaperSizer, SumofTotalPages, SumofTotalSquareFeet, byr, Graph, " & _
                "PrintedJobsCostTopFive, PrintedJobsCostSummary, PrintedJobsCostDetail, DeletedJobsSavingsSummary, DeletedJobsSavingsDetail, Customized) " & _
                "Values ('" & Trim(_LabelPS_2.Text) & "', '" & Trim(_LabelPS_3.Text) & "', '" & Trim(_LabelPS_4.Text) & "', '" & Trim(_LabelPS_5.Text) & "', '" & _
                Trim(_LabelPS_6.Text) & "', '" & Trim(_LabelPS_7.Text) & "', '" & Trim(_LabelPS_8.Text) & "', '" & Trim(_LabelPS_9.Text) & "', '" & Trim(_LabelPS_10.Text) & "', '" & _
                Trim(_LabelPS_11.Text) & "', '" & Trim(_LabelPS_12.Text) & "', '" & Trim(_LabelPS_13.Text) & "', '" & Trim(_LabelPS_14.Text) & "', '" & Trim(_LabelPS_15.Text) & "', '" & _
                Trim(_LabelPS_16.Text) & "', '" & Trim(_LabelPS_17.Text) & "', '" & Trim(_LabelPS_18.Text) & "', '" & Trim(_LabelPS_19.Text) & "', '" & Trim(_LabelPS_20.Text) & "', '" & _
                Trim(_LabelPS_21.Text) & "', '" & Trim(_LabelPS_22.Text) & "', '" & Trim(_LabelPS_23.Text) & "', '" & Trim(_LabelPS_24.Text) & "', '" & Trim(_LabelPS_25.Text) & "', '" & _
                Trim(_LabelPS_26.Text) & "', '" & Trim(_LabelPS_27.Text) & "', '" & Trim(_LabelPS_28.Text) & "', '" & Trim(_LabelPS_29.Text) & "', '" & _
                Trim(_LabelPS_30.Text) & "', '" & Trim(_LabelPS_31.Text) & "', '" & Trim(_LabelPS_32.Text) & "', '" & Trim(_LabelPS_33.Text) & "')"
        End If
        tCmd.CommandText = SqlStr
        tCmd.ActiveConnection = tCon
        tCmd.Execute()
        ' The DELETE and INSERT become visible together only at this commit.
        tCon.CommitTrans()

        tCmd = Nothing
        tCon.Close()
        tCon.ConnectionString = Nothing
        tCon = Nothing

        Cursor = Cursors.Default 'vbDefault
        Me.Close()
        ' Without this, control would fall through into SaveFailed after a successful save.
        Exit Sub

SaveFailed:
        ' With no arguments FileClose closes every file opened by FileOpen, so numbers 1, 2 and 3
        ' are free again for the next attempt.
        FileClose()
        ' State 1 is the ADO open state; rolling back discards the DELETE so the previous Report
        ' row survives.
        If tCon.State = 1 Then
            tCon.RollbackTrans()
            tCon.Close()
        End If
        ' The form stays open, so the boxes show the text as typed again and another OK doesn't
        ' double the quotes twice.
        If bDoubled Then
            ' Halving each pair turns l''an back into l'an. Boxes that were doubled keep the
            ' trimming applied at that step, so their outer spaces stay removed.
            For Each Box As Control In CompFrame.Controls
                If Box.Name Like "_TextPN_*" Then Box.Text = Replace(Box.Text, "''", "'")
            Next
        End If
        Cursor = Cursors.Default
        ' Err.Description holds the message of the error that jumped here.
        MsgBox("Save Failed: " & Err.Description)
    End Sub

End Class
