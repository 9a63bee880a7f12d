''' <summary>
''' Tests the book entry form Form1 and the Search_book form against the ddbook table. Each test
''' stores and looks up rows under a fresh NewKey, so tests see only their own data. StoreBook puts
''' rows straight into the table before any form opens. The form work runs inside Run on the UI
''' thread, and Click returns the message-box texts that the test compares. OpenConnected clicks
''' Button3 first because the lists and the inserts need an open connection.
''' </summary>
Public Class BookTests

    ''' <summary>Stores a book whose values end with the key and returns the values; copies of a
    ''' book differ in the accession number only.</summary>
    Private Function StoreBook(key As String, Optional copy As String = "") As String()
        ' The values follow the ddbook column order: accession number, author, title, place, year,
        ' pages, source, bill, date, cost and classification. For example, key "k" with copy
        ' "copy" gives the accession number "Akcopy".
        Dim values = {"A" & key & copy, "Author " & key, "Title " & key, "Place " & key, "1999", "120",
                      "Source " & key, "Bill " & key, "2020-01-02", "45", "Class " & key}
        ' The INSERT has no column list, so the values must be in table order. The copy suffix
        ' keeps a copy's accession number from repeating an existing one.
        Sql("INSERT INTO ddbook VALUES (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10)", values)
        Return values
    End Function

    Private Function OpenConnected() As Form1
        Dim form As New Form1()
        form.Show()
        ' An empty list means connecting showed no message box, so no error was reported.
        Assert.Empty(Click(form.Button3))
        Return form
    End Function

    <Fact>
    Sub ConnectFillsTheListsWithTheStoredValues()
        Dim first = StoreBook(NewKey()), second = StoreBook(NewKey())
        ' Substring(1) drops the "A" to get back first's key. The copy therefore has the same
        ' author, title and other fields as first.
        StoreBook(first(0).Substring(1), "copy")
        Run(Sub()
                Dim form = OpenConnected()
                For Each book In {first, second}
                    Assert.Contains(book(1), form.author.Items.Cast(Of String))
                    Assert.Contains(book(2), form.title.Items.Cast(Of String))
                    Assert.Contains(book(3), form.place_and_publisher.Items.Cast(Of String))
                    Assert.Contains(book(6), form.Source.Items.Cast(Of String))
                    Assert.Contains(book(7), form.bill_number.Items.Cast(Of String))
                    Assert.Contains(book(10), form.classification_no.Items.Cast(Of String))
                Next
                ' The copy repeats first's author, so this check requires the list to hold each
                ' stored value only once.
                Assert.Single(form.author.Items.Cast(Of String).Where(Function(a) a = first(1)))
                form.Close()
            End Sub)
    End Sub

    <Fact>
    Sub SubmitStoresTheRowOnceAndResetsTheBoxes()
        Dim key = NewKey()
        Run(Sub()
                Dim form = OpenConnected()
                ' The boxes follow the table columns but skip the date, which comes from
                ' DateTimePicker1. Because of that, typed(8) and typed(9) match columns 9 and 10,
                ' so the comparisons below split at 8.
                Dim boxes = {form.accession_number, form.author, form.title, form.place_and_publisher,
                             form.year_of_publication, form.pages, form.Source, form.bill_number,
                             form.cost, form.classification_no}
                Dim typed = {"A" & key, "Author " & key, "Title " & key, "Place " & key, "2001", "300",
                             "Source " & key, "Bill " & key, "12", "Class " & key}
                For i = 0 To boxes.Length - 1
                    boxes(i).Text = typed(i)
                Next
                ' The time of day is set on purpose: the check below expects only 2021-05-06 to be
                ' stored.
                form.DateTimePicker1.Value = New Date(2021, 5, 6, 14, 30, 0)
                Assert.Empty(Click(form.Button1))

                Dim row = Sql("SELECT * FROM ddbook WHERE accession_number = @p0", "A" & key).Rows.Cast(Of DataRow).Single()
                Assert.Equal(typed.Take(8), row.ItemArray.Take(8).Select(Function(v) CStr(v)))
                Assert.Equal(New Date(2021, 5, 6), row("date"))
                Assert.Equal({typed(8), typed(9)}, {CStr(row("cost")), CStr(row("classification_no"))})
                For i = 0 To boxes.Length - 1
                    Assert.Contains(typed(i), boxes(i).Items.Cast(Of String))
                    Assert.Equal("", boxes(i).Text)
                Next

                ' Submitting the same accession number again with a different title must show a
                ' MySqlException and leave the stored title as it was.
                form.accession_number.Text = "A" & key
                form.title.Text = "Other " & key
                Assert.Equal({"Error:MySql.Data.MySqlClient.MySqlException"}, Click(form.Button1))
                Assert.Equal("Title " & key, Sql("SELECT title FROM ddbook WHERE accession_number = @p0", "A" & key).Rows.Cast(Of DataRow).Single()(0))
                form.Close()
            End Sub)
    End Sub

    <Fact>
    Sub DisconnectClosesTheConnectionAndSaysSoWhenNoneIsOpen()
        Dim key = NewKey()
        Run(Sub()
                Dim form As New Form1()
                form.Show()
                ' Disconnecting before any connect must report "Connection not Open".
                Assert.Equal({"Connection not Open"}, Click(form.Button2))
                Assert.Empty(Click(form.Button3))
                Assert.Empty(Click(form.Button2))
                form.accession_number.Text = "A" & key
                ' After a disconnect, submit must fail with InvalidOperationException. The check
                ' after Run confirms that no row was written.
                Assert.Equal({"Error:System.InvalidOperationException"}, Click(form.Button1))
                form.Close()
            End Sub)
        Assert.Empty(Sql("SELECT * FROM ddbook WHERE accession_number = @p0", "A" & key).Rows)
    End Sub

    <Fact>
    Sub AuthorSuggestionsComeFromTheStoredAuthorsAndTypingWithoutAConnectionGoesOn()
        Dim first = StoreBook(NewKey()), second = StoreBook(NewKey())
        Run(Sub()
                Dim form As New Form1()
                form.Show()
                form.author.Text = "Au"
                ' With no connection, a key press must leave the suggestions empty and must not
                ' throw, since Run would rethrow the exception.
                TypeKey(form, "t"c)
                Assert.Empty(form.author.AutoCompleteCustomSource)
                Assert.Empty(Click(form.Button3))
                form.AutoCompleteText()
                Dim authors = form.author.AutoCompleteCustomSource.Cast(Of String).ToList()
                Assert.Contains(first(1), authors)
                Assert.Contains(second(1), authors)
                ' The counts are equal only if no author is suggested twice.
                Assert.Equal(authors.Distinct().Count(), authors.Count)

                ' After the suggestions are cleared, a key press while connected must reload the
                ' same list.
                form.author.AutoCompleteCustomSource = New AutoCompleteStringCollection()
                TypeKey(form, "t"c)
                Assert.Equal(authors, form.author.AutoCompleteCustomSource.Cast(Of String))
                Assert.Empty(Click(form.Button2))
                ' Typing after a disconnect must not throw.
                TypeKey(form, "h"c)
                form.Close()
            End Sub)
    End Sub

    ''' <summary>A key typed in the Author box, as the box raises it.</summary>
    Private Sub TypeKey(form As Form1, key As Char)
        ' OnKeyPress is protected on Control, so reflection calls it to raise KeyPress on the
        ' author box without focus or a keyboard.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(form.author, {New KeyPressEventArgs(key)})
    End Sub

    <Fact>
    Sub SearchShowsTheBookWithThatAccessionNumberOnly()
        Dim book = StoreBook(NewKey())
        Run(Sub()
                Dim form As New Search_book()
                ' Show runs inside Messages so that any message box raised while the form loads is
                ' caught and checked.
                Assert.Empty(Messages(AddressOf form.Show))
                form.TextBox1.Text = book(0)
                Assert.Empty(Click(form.Search_button))
                ' The grid's placeholder row for new entries is left out.
                Dim rows = form.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
                Assert.Equal(11, form.DataGridView1.Columns.Count)
                Assert.Equal(book.Take(8), rows.Single().Cells.Cast(Of DataGridViewCell).Take(8).Select(Function(c) CStr(c.Value)))
                Assert.Equal(New Date(2020, 1, 2), rows.Single().Cells("date").Value)

                ' The prefix gives an accession number that was never stored, so the grid must end
                ' up empty.
                form.TextBox1.Text = "no such " & book(0)
                Click(form.Search_button)
                Assert.Empty(form.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow))
                form.Close()
            End Sub)
    End Sub
End Class
