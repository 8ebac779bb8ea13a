''' <summary>
''' Four button handlers each read the two text boxes as whole numbers and show one result in a
''' message box: the sum, difference, product or quotient. No state is shared, so each click stands
''' alone.
''' </summary>
Public Class Form1
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub btnJam_Click(sender As Object, e As EventArgs) Handles btnJam.Click
        Dim num1 As Integer
        ' Val takes the leading number from the text, or 0 if there is none, and assigning it to
        ' an Integer rounds to even, so "2.5" becomes 2.
        num1 = Val(txtAdad1.Text)

        Dim num2 As Integer
        num2 = Val(txtAdad2.Text)

        Dim jam As Long
        ' Widening to Long first lets 2147483647 + 1 give 2147483648 instead of overflowing
        ' Integer.
        jam = CLng(num1) + num2

        MsgBox(jam)
    End Sub

    Private Sub btnMenha_Click(sender As Object, e As EventArgs) Handles btnMenha.Click
        Dim num1 As Integer
        num1 = Val(txtAdad1.Text)

        Dim num2 As Integer
        num2 = Val(txtAdad2.Text)

        Dim tafreq As Long
        tafreq = CLng(num1) - num2

        MsgBox(tafreq)
    End Sub

    Private Sub btnZarb_Click(sender As Object, e As EventArgs) Handles btnZarb.Click
        Dim num1 As Integer
        num1 = Val(txtAdad1.Text)

        Dim num2 As Integer
        num2 = Val(txtAdad2.Text)

        Dim zarb As Long
        zarb = CLng(num1) * num2

        MsgBox(zarb)
    End Sub

    Private Sub btnTaghsim_Click(sender As Object, e As EventArgs) Handles btnTaghsim.Click
        Dim num1 As Integer
        num1 = Val(txtAdad1.Text)

        Dim num2 As Integer
        num2 = Val(txtAdad2.Text)
        ' The zero check runs before dividing, so no division happens when num2 is zero.
        If num2 = 0 Then
            MsgBox("تقسیم بر صفر ممکن نیست")
            Exit Sub
        End If

        Dim taghsim As Integer
        ' The / operator gives a Double, which is rounded to even when stored: 7 / 2 = 3.5 becomes
        ' 4.
        taghsim = num1 / num2

        MsgBox(taghsim)
    End Sub
End Class
