''' <summary>
''' Tests the Insert_Staff form against the staff table, with each test using rows of its own key.
''' Typed builds the five values in column order, and Boxes returns the five combo boxes in the same
''' order, so index i of each lines up. OpenConnected connects first, and the tests check the loaded
''' lists, a single insert, duplicate rejection and inserting after a disconnect.
''' </summary>
Public Class StaffTests

    Private Function Typed(key As String) As String()
        ' The mobile number is "98" plus the first eight characters of the key, so a ten-character
        ' key gives ten digits and letters.
        Return {"S" & key, "Name " & key, "Dept " & key, "98" & key.Substring(0, 8), "History " & key}
    End Function

    Private Function Boxes(form As Insert_Staff) As ComboBox()
        Return {form.staff_combo, form.name_combo, form.department_combo, form.mobile_combo, form.history_combo}
    End Function

    Private Function OpenConnected() As Insert_Staff
        Dim form As New Insert_Staff()
        form.Show()
        Assert.Empty(Click(form.Connect_Button))
        Return form
    End Function

    <Fact>
    Sub ConnectFillsTheFiveListsWithTheStoredValues()
        Dim first = Typed(NewKey()), second = Typed(NewKey())
        For Each staff In {first, second}
            ' The positional INSERT relies on Typed matching the table's column order.
            Sql("INSERT INTO staff VALUES (@p0,@p1,@p2,@p3,@p4)", staff)
        Next
        Run(Sub()
                Dim form = OpenConnected()
                For Each staff In {first, second}
                    For i = 0 To 4
                        Assert.Contains(staff(i), Boxes(form)(i).Items.Cast(Of String))
                    Next
                Next
                form.Close()
            End Sub)
    End Sub

    <Fact>
    Sub InsertStoresTheRowOnceAndResetsTheBoxes()
        Dim staff = Typed(NewKey())
        Run(Sub()
                Dim form = OpenConnected()
                For i = 0 To 4
                    Boxes(form)(i).Text = staff(i)
                Next
                Assert.Empty(Click(form.Insert_Button))
                Dim row = Sql("SELECT * FROM staff WHERE staff_id = @p0", staff(0)).Rows.Cast(Of DataRow).Single()
                ' Every column must equal the typed value, compared as strings.
                Assert.Equal(staff, row.ItemArray.Select(Function(v) CStr(v)))
                For i = 0 To 4
                    Assert.Contains(staff(i), Boxes(form)(i).Items.Cast(Of String))
                    Assert.Equal("", Boxes(form)(i).Text)
                Next

                form.staff_combo.Text = staff(0)
                form.name_combo.Text = "Other " & staff(1)
                ' A second insert with the same staff id must show a MySqlException and keep the
                ' first name.
                Assert.Equal({"Error:MySql.Data.MySqlClient.MySqlException"}, Click(form.Insert_Button))
                Assert.Equal(staff(1), Sql("SELECT name FROM staff WHERE staff_id = @p0", staff(0)).Rows.Cast(Of DataRow).Single()(0))
                form.Close()
            End Sub)
    End Sub

    <Fact>
    Sub AfterDisconnectInsertStoresNothing()
        Dim staff = Typed(NewKey())
        Run(Sub()
                Dim form As New Insert_Staff()
                form.Show()
                ' Unlike Form1's Button2, disconnecting here before any connect must show no
                ' message box.
                Assert.Empty(Click(form.Disconnect_Button))
                Assert.Empty(Click(form.Connect_Button))
                Assert.Empty(Click(form.Disconnect_Button))
                form.staff_combo.Text = staff(0)
                Assert.Equal({"Error:System.InvalidOperationException"}, Click(form.Insert_Button))
                form.Close()
            End Sub)
        ' This runs after Run and confirms that the failed insert left no row.
        Assert.Empty(Sql("SELECT * FROM staff WHERE staff_id = @p0", staff(0)).Rows)
    End Sub
End Class
