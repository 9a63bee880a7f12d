Public Class Main_Form
    ''' <summary>
    ''' Starts at 0, so the first Resize only records the area.
    ''' </summary>
    Dim lastFormSize As Integer
    Private Sub Insert_book_Button_Click(sender As Object, e As EventArgs) Handles Insert_book_Button.Click
        Form1.Location = Me.Location
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub Search_Button_Click(sender As Object, e As EventArgs) Handles Search_Button.Click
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
        ' Fonts follow the square root of the change in area, so they scale with the window's
        ' width and height, however many Resize events a drag fires.
        Dim currentSize As Integer = Me.Size.Height * Me.Size.Width
        Dim scaleFactor As Double

        If lastFormSize > 0 Then
            scaleFactor = Math.Sqrt(currentSize / lastFormSize)
        Else
            scaleFactor = 1
        End If

        ' Label13 sits outside the panel and keeps its size.
        For Each ctl As Control In TableLayoutPanel1.Controls
            Dim newFontSize As Single = ctl.Font.Size * scaleFactor
            ctl.Font = New Font("Microsoft Sans Serif", newFontSize, ctl.Font.Style)
        Next

        lastFormSize = currentSize
    End Sub

End Class
