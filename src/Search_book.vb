' Looks up books by accession number in a MySQL table and shows matches in a grid. Every search
' reuses the connection opened on Load; closing the form closes it and shows the main form at this
' form's position.
Imports MySql.Data.MySqlClient
Public Class Search_book
    Private conn As MySqlConnection
    Private adpt As New MySqlDataAdapter
    Private ds As New DataSet
    Private Sub Search_book_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Opened once on Load and held open for all searches, until the form closes.
        conn = New MySqlConnection("server=localhost;database=test;uid=root;password=;SSL Mode=None;pooling = false; convert zero datetime=True")

        Try
            conn.Open()

        Catch ex As Exception
            MsgBox("Please Connect Database")
        End Try
    End Sub

    Private Sub Search_button_Click(sender As Object, e As EventArgs) Handles Search_button.Click

        ' A new DataSet per search makes Fill replace the grid's rows rather than add to earlier
        ' results.
        ds = New DataSet()
        adpt = New MySqlDataAdapter("select * from ddbook where accession_number = @accession_number", conn)
        ' The typed text is bound as a parameter, not joined into the SQL.
        adpt.SelectCommand.Parameters.AddWithValue("@accession_number", TextBox1.Text)

        adpt.Fill(ds, "ddbook")
        DataGridView1.DataSource = ds
        DataGridView1.DataMember = "ddbook"

    End Sub

    Private Sub Search_book_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Main_Form.Location = Me.Location
        Main_Form.Show()
        conn.Close()
    End Sub
End Class
