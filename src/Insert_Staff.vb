' A form that loads the distinct values of each column of a MySQL staff table into five combo
' boxes and inserts a new staff row built from the combos' text. Insert uses the connection that
' Connect opens, so Connect must run first; Disconnect closes that connection. The handlers share
' the form-level command, reader and connection fields. Resizing scales the fonts in two layout
' panels, and closing shows the main form at this form's position.
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Public Class Insert_Staff
    Dim cmd As MySqlCommand
    Dim dr As MySqlDataReader
    Dim conn As MySqlConnection
    ''' <summary>
    ''' Window area from the previous Resize. It starts at 0, so the first Resize only records the
    ''' area.
    ''' </summary>
    Dim lastFormSize As Integer
    ''' <summary>
    ''' Any earlier connection is closed before a new one is opened. Items are appended to whatever
    ''' each combo already holds.
    ''' </summary>
    Private Sub Connect_Button_Click(sender As Object, e As EventArgs) Handles Connect_Button.Click
        If conn IsNot Nothing Then conn.Close()
        conn = New MySqlConnection() With {
    .ConnectionString = "server=localhost;database=test;uid=root;password=;SSL Mode=None"}

        Try
            conn.Open()
            cmd = New MySqlCommand(" SELECT DISTINCT staff_id FROM staff ", conn)
            ' Each reader is closed before the next ExecuteReader, since a MySQL connection allows
            ' only one open reader at a time.
            dr = cmd.ExecuteReader
            While dr.Read
                staff_combo.Items.Add(dr("staff_id"))
            End While
            dr.Close()
            cmd = New MySqlCommand(" SELECT DISTINCT name FROM staff", conn)
            dr = cmd.ExecuteReader
            While dr.Read
                name_combo.Items.Add(dr("name"))
            End While
            dr.Close()
            cmd = New MySqlCommand(" SELECT DISTINCT department FROM staff", conn)
            dr = cmd.ExecuteReader
            While dr.Read
                department_combo.Items.Add(dr("department"))
            End While
            dr.Close()
            cmd = New MySqlCommand(" SELECT DISTINCT mobile_number FROM staff", conn)
            dr = cmd.ExecuteReader
            While dr.Read
                mobile_combo.Items.Add(dr("mobile_number"))
            End While
            dr.Close()
            cmd = New MySqlCommand(" SELECT DISTINCT history FROM staff ", conn)
            dr = cmd.ExecuteReader
            While dr.Read
                history_combo.Items.Add(dr("history"))
            End While
            dr.Close()
        Catch ex As Exception
            ' Every failure, whether opening the connection or running a query, shows this same
            ' message.
            MsgBox("Please Connect Database")
        End Try
    End Sub

    Private Sub Insert_Button_Click(sender As Object, e As EventArgs) Handles Insert_Button.Click

        ' The statement names no columns, so the five values fill the table's columns in its
        ' defined order. AddWithValue sends each combo's text as a string.
        cmd = New MySqlCommand("Insert into staff values(@staff_id,@name,@department,@mobile_number,@history)", conn)
        cmd.Parameters.AddWithValue("@staff_id", staff_combo.Text)
        cmd.Parameters.AddWithValue("@name", name_combo.Text)
        cmd.Parameters.AddWithValue("@department", department_combo.Text)
        cmd.Parameters.AddWithValue("@mobile_number", mobile_combo.Text)
        cmd.Parameters.AddWithValue("@history", history_combo.Text)
        Try
            ' If Connect has not run, or Disconnect has closed the connection, this throws and the
            ' catch shows only the exception type.
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Error:" & ex.GetType.ToString)
            Exit Sub
        End Try

        ' Runs only when the insert succeeded: the catch leaves the method.
        staff_combo.Items.Add(staff_combo.Text)
        ' The new values join the combos so later records can pick them.
        name_combo.Items.Add(name_combo.Text)
        department_combo.Items.Add(department_combo.Text)
        mobile_combo.Items.Add(mobile_combo.Text)
        history_combo.Items.Add(history_combo.Text)

        ' Each combo is emptied for the next record.
        For Each c As Object In TableLayoutPanel1.Controls
            ' c is typed Object, so setting c.Text is late-bound. Only ComboBox children are
            ' cleared.
            If TypeOf c Is ComboBox Then
                c.Text = ""
            End If
        Next
    End Sub

    Private Sub Disconnect_Button_Click(sender As Object, e As EventArgs) Handles Disconnect_Button.Click
        If conn IsNot Nothing Then
            conn.Close()
        End If
    End Sub

    Private Sub Insert_Staff_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Dim scaleFactor As Double
        ' Area in pixels, for example 400 × 300 = 120000.
        Dim currentFormSize As Integer = Me.Size.Height * Me.Size.Width
        ' Fonts follow the square root of the change in area: two steps from area A to B to C
        ' give √(C / A), as one step would.
        If lastFormSize > 0 Then
            ' From 120000 to 480000 the factor is √4 = 2, so a 10 pt font becomes 20 pt.
            scaleFactor = Math.Sqrt(currentFormSize / lastFormSize)
        Else
            scaleFactor = 1
        End If
        For Each c As Control In TableLayoutPanel1.Controls
            Dim newsize As Single = c.Font.Size * scaleFactor
            ' Only size and style carry over. The face is always replaced.
            c.Font = New Font("Microsoft Sans Serif", newsize, c.Font.Style)
        Next
        For Each c As Control In TableLayoutPanel2.Controls
            Dim newsize As Single = c.Font.Size * scaleFactor
            c.Font = New Font(" Times New Roman ", newsize, c.Font.Style)
        Next

        ' Stored so the next Resize measures its change from this area.
        lastFormSize = currentFormSize
    End Sub
    Private Sub Insert_Staff_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Copying the location makes the main form reappear where this window was.
        Main_Form.Location = Me.Location

        Main_Form.Show()

    End Sub

End Class
