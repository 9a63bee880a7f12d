Public Class Main_Form
    ''' <summary>
    ''' Starts at 0, so the first Resize always counts as growth.
    ''' </summary>
    Dim lastFormSize As Integer
    Private Sub Insert_Button_Click(sender As Object, e As EventArgs) Handles Insert_book_Button.Click
        Form1.Location = Me.Location
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Search_Button.Click
        Search_book.Location = Me.Location
        Search_book.Show()
        Me.Hide()
    End Sub

    Private Sub insert_staff_button_Click(sender As Object, e As EventArgs) Handles insert_staff_button.Click
        Insert_Staff.Location = Me.Location
        Insert_Staff.Show()
        Me.Hide()
    End Sub

    Private Sub Main_Form_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Area, not width or height, is compared, so a resize that keeps the same area takes the
        ' shrink branch.
        Dim currentSize As Integer = Me.Size.Height * Me.Size.Width
        Dim scaleFactor As Double

        If currentSize > lastFormSize Then
            scaleFactor = 1.02 ' Increase font size by 2% when the form is enlarged
        Else
            scaleFactor = 0.98 ' Decrease font size by 2% when the form is reduced
        End If

        ' Steps compound: ten enlarging events give about 1.22 times the size. Label13 sits
        ' outside the panel and keeps its size.
        For Each ctl As Control In TableLayoutPanel1.Controls
            Dim newFontSize As Single = CSng(ctl.Font.Size * scaleFactor)
            ctl.Font = New Font("Microsoft Sans Serif", newFontSize, ctl.Font.Style)
        Next

        lastFormSize = currentSize
    End Sub

End Class
