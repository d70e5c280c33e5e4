''' <summary>
''' A Windows Forms window that holds three small tools. A user-info panel echoes the name, grade
''' and section to a message box and the console. A two-value calculator has four buttons that share
''' one pattern: convert the text, compute, then display. A password generator fills a box with
''' random characters. Each handler reads its own text boxes directly, and only the generator's
''' Random keeps state between clicks.
''' </summary>
Public Class VBForm
    Private Sub lblName_Click(sender As Object, e As EventArgs) Handles lblName.Click

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Plain + concatenation with no checks, so empty boxes just leave gaps in the message, and
        ' the same values also go to the console.
        MessageBox.Show("You have logged in as: " + txtName.Text + " of Grade " + txtGrade.Text + " " + txtSection.Text, "User information has been logged.")
        Console.WriteLine("Name: " + txtName.Text + ", Grade & Section: " + txtGrade.Text + " - " + txtSection.Text)

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        MessageBox.Show("Form has been closed successfully.")
        ' The message box is modal, so Close runs only after the user dismisses it.
        Close()
    End Sub

    Private Sub lblVal1_Click(sender As Object, e As EventArgs) Handles lblVal1.Click

    End Sub

    Private Sub lblVal2_Click(sender As Object, e As EventArgs) Handles lblVal2.Click

    End Sub

    Private Sub txtVal2_TextChanged(sender As Object, e As EventArgs) Handles txtVal2.TextChanged

    End Sub

    Private Sub lblEqual_Click(sender As Object, e As EventArgs) Handles lblEqual.Click

    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click

        Try
            ' The Integer assignment relies on implicit string conversion. Non-numeric or empty
            ' text throws InvalidCastException, "3.6" rounds to 4, and digits beyond the Integer
            ' range throw OverflowException, which falls to the general handler.
            Dim Val1 As Integer = txtVal1.Text
            Dim Val2 As Integer = txtVal2.Text
            ' A sum outside the Integer range, such as 2147483647 + 1, also throws
            ' OverflowException and lands in the general handler.
            Dim result As Integer = Val1 + Val2
            txtAnswer.Text = result
        Catch ex As InvalidCastException
            MessageBox.Show("Value 1 and Value 2 only accepts numbers.", "Error Code: UNKNOWN_VALUE")
            Console.WriteLine("An error occured: UNKNOWN_VALUE")
        Catch ex As Exception
            MessageBox.Show("An unknown error occured", "Error")
        End Try
    End Sub

    Private Sub btnSub_Click(sender As Object, e As EventArgs) Handles btnSub.Click
        Try
            Dim Val1 As Integer = txtVal1.Text
            Dim Val2 As Integer = txtVal2.Text
            ' The same conversion rules as addition apply, and a difference outside the Integer
            ' range also reaches the general handler.
            Dim result As Integer = Val1 - Val2
            txtAnswer.Text = result
        Catch ex As InvalidCastException
            MessageBox.Show("Value 1 and Value 2 only accepts numbers.", "Error Code: UNKNOWN_VALUE")
            Console.WriteLine("An error occured: UNKNOWN_VALUE")
        Catch ex As Exception
            MessageBox.Show("An unknown error occured", "Error")
        End Try
    End Sub

    Private Sub btnMul_Click(sender As Object, e As EventArgs) Handles btnMul.Click
        Try
            Dim Val1 As Integer = txtVal1.Text
            Dim Val2 As Integer = txtVal2.Text
            ' Products overflow quickly; 50000 * 50000 exceeds the Integer range and reaches the
            ' general handler.
            Dim result As Integer = Val1 * Val2
            txtAnswer.Text = result
        Catch ex As InvalidCastException
            MessageBox.Show("Value 1 and Value 2 only accepts numbers.", "Error Code: UNKNOWN_VALUE")
            Console.WriteLine("An error occured: UNKNOWN_VALUE")
        Catch ex As Exception
            MessageBox.Show("An unknown error occured", "Error")
        End Try
    End Sub

    Private Sub btnDiv_Click(sender As Object, e As EventArgs) Handles btnDiv.Click
        Try
            Dim Val1 As Integer = txtVal1.Text
            Dim Val2 As Integer = txtVal2.Text
            ' The / operator always yields Double, so 7 / 2 shows 3.5, and dividing by zero gives
            ' Infinity or NaN instead of an exception.
            Dim result As Double = Val1 / Val2
            txtAnswer.Text = result
        Catch ex As InvalidCastException
            MessageBox.Show("Value 1 and Value 2 only accepts numbers.", "Error Code: UNKNOWN_VALUE")
            Console.WriteLine("An error occured: NO_NUMBERS_FOUND")
        Catch ex As Exception
            MessageBox.Show("An unknown error occured", "Error")
        End Try
    End Sub

    Private Sub txtName_TextChanged(sender As Object, e As EventArgs) Handles txtName.TextChanged

    End Sub

    Private Sub lblUserInfo_Click(sender As Object, e As EventArgs) Handles lblUserInfo.Click

    End Sub

    Private Sub lblGrade_Click(sender As Object, e As EventArgs) Handles lblGrade.Click

    End Sub

    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        ' Kept across clicks, so two quick clicks give different passwords.
        Static rnd As New Random()
        ' Each character is picked uniformly from this set by index, so twelve picks give a
        ' 12-character password that can repeat characters.
        Dim chars As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789!@#$%^&*?"
        Dim pass As String = ""
        For i As Integer = 1 To 12
            ' Next(chars.Length) returns 0 through Length - 1, which is always a valid index.
            pass += chars(rnd.Next(chars.Length))
        Next
        txtPassword.Text = pass
    End Sub

    Private Sub lklCopyright_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lklCopyright.LinkClicked
        System.Diagnostics.Process.Start("https://github.com/jordanvale-dev")
    End Sub

    Private Sub VBForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs on each load, before the form is first shown.
        MessageBox.Show("Application Created By Jordan Vale", "GITHUB TESTING VERSION 1")
    End Sub
End Class
