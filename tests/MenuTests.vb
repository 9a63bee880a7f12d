Imports System.Diagnostics
Imports System.IO
Imports System.Threading

Public Class MenuTests

    <Fact>
    Sub StartOpensTheMenuAndStaysUp()
        ' The test runs the built program from the folder next to the test assembly, under mono.
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LibraryProject.exe")
        Dim start As New ProcessStartInfo("mono", """" & exe & """") With {
            .UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True}
        Using program = Process.Start(start)
            ' Standard error is read asynchronously so that a full pipe cannot stall the program
            ' while the test sleeps.
            Dim errors = program.StandardError.ReadToEndAsync()
            ' If the program is still running after six seconds, the menu stayed up. The collected
            ' error text becomes the failure message.
            Thread.Sleep(6000)
            Dim running = Not program.HasExited
            If running Then program.Kill()
            program.WaitForExit()
            Assert.True(running, errors.Result)
            Assert.DoesNotContain("Exception", errors.Result)
        End Using
    End Sub

    <Fact>
    Sub EachButtonOpensItsFormInPlaceOfTheMenuAndClosingBringsTheMenuBack()
        Run(Sub()
                ' The menu buttons open the My.Forms default instances, so the test checks those
                ' same instances, taken on the UI thread.
                Dim menu = Forms.Main_Form
                menu.Show()
                OpensAndComesBack(menu, menu.Insert_book_Button, Function() Forms.Form1)
                OpensAndComesBack(menu, menu.Search_Button, Function() Forms.Search_book)
                OpensAndComesBack(menu, menu.insert_staff_button, Function() Forms.Insert_Staff)
                menu.Hide()
            End Sub)
    End Sub

    Private Sub OpensAndComesBack(menu As Main_Form, button As Button, opened As Func(Of Form))
        ' The opened form must appear where the menu was. When the form closes, the menu must
        ' return at the form's last position.
        menu.Location = New Point(40, 30)
        Assert.Empty(Click(button))
        Dim form = opened()
        Assert.True(form.Visible)
        Assert.False(menu.Visible)
        Assert.Equal(New Point(40, 30), form.Location)

        form.Location = New Point(70, 50)
        form.Close()
        Assert.True(menu.Visible)
        Assert.Equal(New Point(70, 50), menu.Location)
    End Sub

    <Fact>
    Sub ResizeScalesThePanelFontsWithTheWindowHoweverManyStepsItTakes()
        Run(Sub()
                Dim menu As New Main_Form()
                ScalesFonts(menu, menu.TableLayoutPanel1)
                ' This checks that after the grow-and-restore cycle the label is back at its
                ' original 29.25 point size.
                Assert.Equal(29.25F, menu.Label13.Font.Size)
                Dim book As New Form1()
                ScalesFonts(book, book.TableLayoutPanel1, book.TableLayoutPanel2)
                Dim staff As New Insert_Staff()
                ScalesFonts(staff, staff.TableLayoutPanel1, staff.TableLayoutPanel2)
            End Sub)
    End Sub

    ''' <summary>Drags the window 100 pixels larger in ten steps, then back in one.</summary>
    Private Sub ScalesFonts(form As Form, ParamArray panels() As TableLayoutPanel)
        form.Show()
        Dim controls = panels.SelectMany(Function(p) p.Controls.Cast(Of Control)).ToList()
        Dim before = controls.Select(Function(c) c.Font.Size).ToList()
        Dim start = form.Size
        For i = 1 To 10
            form.Size = New Size(start.Width + 10 * i, start.Height + 10 * i)
        Next
        ' The expected scale is the square root of the area ratio. For example, 300x200 grown to
        ' 400x300 gives sqrt(120000/60000), about 1.414, whatever the number of steps.
        Dim linear = Math.Sqrt(form.Width * form.Height / (start.Width * start.Height))
        For i = 0 To controls.Count - 1
            Assert.Equal(before(i) * linear, controls(i).Font.Size, 2)
        Next
        ' Going back in one step must restore every font to two decimal places, so the scaling
        ' cannot drift.
        form.Size = start
        For i = 0 To controls.Count - 1
            Assert.Equal(before(i), controls(i).Font.Size, 2)
        Next
        ' Dispose is used because these forms are new instances, not the My.Forms defaults.
        form.Dispose()
    End Sub
End Class
