' Windows Forms screen that enters rows into the ddbook table of a local MySQL database. The
' Button3 handler opens the connection and fills the combo boxes with distinct existing values.
' Button1 inserts the current field texts as one row and appends them to the lists, and Button2
' closes the connection. All handlers share the cmd, dr and conn fields, so each new query
' replaces the previous command and reader. Closing shows Main_Form at this form's position, and
' resizing rescales the fonts in two layout panels.
Imports MySql.Data.MySqlClient
Public Class Form1
    Private cmd As MySqlCommand
    Private dr As MySqlDataReader
    Private conn As MySqlConnection
    ''' <summary>
    ''' Height times width of the form at the previous Resize, in pixels squared; 0 means nothing
    ''' has been recorded yet.
    ''' </summary>
    Private lastFormSize As Integer


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Button1, Button2 and the author lookups all use this connection, so Connect has to be
        ' clicked first. A connection from an earlier Connect is closed before it is replaced.
        If conn IsNot Nothing Then conn.Close()
        conn = New MySqlConnection("server=localhost;database=test;uid=root;password=;SSL Mode=None")

        Try
            conn.Open()
            ' Each query fills one list. Its reader is closed before the next command runs,
            ' because a MySqlConnection allows only one open reader at a time.
            cmd = New MySqlCommand(" SELECT DISTINCT AUTHOR FROM ddbook ", conn)
            dr = cmd.ExecuteReader
            Do While dr.Read
                ' Items are appended and the lists are never cleared, so clicking Connect again
                ' adds every value a second time.
                author.Items.Add(dr.Item("author"))
            Loop

            dr.Close()
            cmd = New MySqlCommand(" SELECT DISTINCT title FROM ddbook", conn)
            dr = cmd.ExecuteReader
            Do While dr.Read
                title.Items.Add(dr.Item("title"))
            Loop
            dr.Close()
            cmd = New MySqlCommand(" SELECT DISTINCT place_and_publisher FROM ddbook ", conn)
            dr = cmd.ExecuteReader
            Do While dr.Read
                place_and_publisher.Items.Add(dr.Item("place_and_publisher"))
            Loop
            dr.Close()
            cmd = New MySqlCommand(" SELECT DISTINCT Source FROM ddbook ", conn)
            dr = cmd.ExecuteReader
            Do While dr.Read
                Source.Items.Add(dr.Item("source"))
            Loop
            dr.Close()
            cmd = New MySqlCommand(" SELECT DISTINCT bill_number FROM ddbook ", conn)
            dr = cmd.ExecuteReader
            Do While dr.Read
                bill_number.Items.Add(dr.Item("bill_number"))
            Loop
            dr.Close()
            cmd = New MySqlCommand(" SELECT DISTINCT classification_no FROM ddbook ", conn)
            dr = cmd.ExecuteReader
            Do While dr.Read
                classification_no.Items.Add(dr.Item("classification_no"))
            Loop
            dr.Close()
        Catch ex As Exception
            ' Any failure after Open, including a failed query, shows this same message.
            MsgBox("Please Connect Database")
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The picker's date is written as year-month-day with zero padding, and Date_Combo then
        ' supplies @date.
        Date_Combo.Text = DateTimePicker1.Value.Date.ToString("yyyy-MM-dd")
        ' No column list is given, so the eleven parameters must match the table's column count
        ' and order.
        cmd = New MySqlCommand("Insert into ddbook values(@accession_number,@author,@title,@place_and_publisher,@year_of_publication,@pages,@source,@bill_number,@date,@cost,@classification_no)", conn)
        cmd.Parameters.AddWithValue("@accession_number", accession_number.Text)
        cmd.Parameters.AddWithValue("@author", author.Text)
        cmd.Parameters.AddWithValue("@title", title.Text)
        cmd.Parameters.AddWithValue("@place_and_publisher", place_and_publisher.Text)
        cmd.Parameters.AddWithValue("@year_of_publication", year_of_publication.Text)
        cmd.Parameters.AddWithValue("@pages", pages.Text)
        cmd.Parameters.AddWithValue("@source", Source.Text)
        cmd.Parameters.AddWithValue("@bill_number", bill_number.Text)
        cmd.Parameters.AddWithValue("@date", Date_Combo.Text)
        cmd.Parameters.AddWithValue("@cost", cost.Text)
        cmd.Parameters.AddWithValue("@classification_no", classification_no.Text)

        Try
            ' If Connect was never clicked, conn is Nothing and this throws; the handler then
            ' shows only the exception's type name.
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Error:" & ex.GetType.ToString)
            Exit Sub
        End Try
        ' These run only when the insert succeeded; values already in a list are added again.
        accession_number.Items.Add(accession_number.Text)
        author.Items.Add(author.Text)
        title.Items.Add(title.Text)
        place_and_publisher.Items.Add(place_and_publisher.Text)
        year_of_publication.Items.Add(year_of_publication.Text)
        pages.Items.Add(pages.Text)
        Source.Items.Add(Source.Text)
        bill_number.Items.Add(bill_number.Text)
        cost.Items.Add(cost.Text)
        classification_no.Items.Add(classification_no.Text)


        ' Only ComboBoxes placed directly in TableLayoutPanel1 are cleared; other controls keep
        ' their text.
        For Each ctl As Object In TableLayoutPanel1.Controls
            If TypeOf ctl Is ComboBox Then
                ctl.Text = ""
            End If
        Next
    End Sub

    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize

        ' Example: going from 800x600 (480000) to 1600x1200 (1920000) gives a ratio of 4 and a
        ' scale of 2, which doubles every font size.
        Dim newSize As Integer = Me.Size.Height * Me.Size.Width

        Dim scale As Double
        ' lastFormSize starts at 0, so the first Resize only records the area; later ones scale
        ' the fonts by the square root of the change in area.
        If lastFormSize > 0 Then
            scale = Math.Sqrt(newSize / lastFormSize)
        Else
            scale = 1
        End If
        For Each ctl As Control In TableLayoutPanel1.Controls
            ' A new Font is built with a fixed family and the old style. Because sizes are
            ' multiplied at every resize, each step builds on the size already reached.
            ctl.Font = New Font("Microsoft Sans Serif", CSng(ctl.Font.Size * scale), ctl.Font.Style)

        Next

        For Each ctl As Control In TableLayoutPanel2.Controls
            ctl.Font = New Font(" Times New Roman ", CSng(ctl.Font.Size * scale), ctl.Font.Style)
        Next

        lastFormSize = newSize
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' The message is meant for the case where conn is Nothing because Connect was never
            ' clicked.
            conn.Close()
        Catch ex As Exception
            MsgBox("Connection not Open")
        End Try
    End Sub

    Private Sub Form1_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Places the main form where this one was before showing it again.
        Main_Form.Location = Me.Location
        Main_Form.Show()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
    Private coll As AutoCompleteStringCollection
    ''' <summary>
    ''' Unlike author_KeyPress, this has no open-connection check, so conn must already be open with
    ''' no other reader active.
    ''' </summary>
    Sub AutoCompleteText()
        author.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        author.AutoCompleteSource = AutoCompleteSource.CustomSource
        coll = New AutoCompleteStringCollection()
        cmd = New MySqlCommand(" SELECT DISTINCT AUTHOR FROM ddbook ", conn)
        dr = cmd.ExecuteReader
        Do While dr.Read
            ' GetString throws on a NULL author, whereas the Button3 handler reads the same column
            ' through Item.
            coll.Add(dr.GetString("author"))
        Loop
        dr.Close()
        author.AutoCompleteCustomSource = coll
    End Sub
    Private Sub author_KeyPress(sender As Object, e As KeyPressEventArgs) Handles author.KeyPress
        ' Before Connect or after Disconnect there is nothing to read suggestions from.
        If conn Is Nothing OrElse conn.State <> ConnectionState.Open Then Exit Sub
        author.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        author.AutoCompleteSource = AutoCompleteSource.CustomSource
        ' The query runs again and the whole collection is replaced on every key press, so authors
        ' inserted since Connect appear in the suggestions.
        coll = New AutoCompleteStringCollection()
        cmd = New MySqlCommand(" SELECT DISTINCT AUTHOR FROM ddbook ", conn)
        dr = cmd.ExecuteReader
        Do While dr.Read
            coll.Add(dr.GetString("author"))
        Loop
        dr.Close()
        author.AutoCompleteCustomSource = coll
    End Sub


End Class
