''' <summary>
''' Computes a credit-weighted average from seven rows of paired text boxes and writes it to
''' TextBox15. For each row, the earned value is multiplied by the course credit. Those products are
''' summed and divided by the total of the course credits. Button1 performs the calculation. Button2
''' and the form's Load handler set all fifteen boxes to "0", so Button1 always starts from
''' parseable text. The handlers share no state other than the text boxes, and Button1 rereads every
''' value from them on each click.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' All seven earned values are read before the course credits. If any box fails to parse, the
    ''' handler stops before TextBox15 or the message box is changed.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim courseCredit1, courseCredit2, courseCredit3, courseCredit4, courseCredit5, courseCredit6, courseCredit7 As Single
        Dim creditEarned1, creditEarned2, creditEarned3, creditEarned4, creditEarned5, creditEarned6, creditEarned7 As Single
        Dim points1, points2, points3, points4, points5, points6, points7 As Single
        Dim totalPoints, totalCredits, sgpa As Single

        ' Odd-numbered boxes hold credits earned and even-numbered ones hold course credits. Empty
        ' or non-numeric text makes CType throw here.
        creditEarned1 = CType(TextBox1.Text, Single)
        creditEarned2 = CType(TextBox3.Text, Single)
        creditEarned3 = CType(TextBox5.Text, Single)
        creditEarned4 = CType(TextBox7.Text, Single)
        creditEarned5 = CType(TextBox9.Text, Single)
        creditEarned6 = CType(TextBox11.Text, Single)
        creditEarned7 = CType(TextBox13.Text, Single)

        courseCredit1 = CType(TextBox2.Text, Single)
        courseCredit2 = CType(TextBox4.Text, Single)
        courseCredit3 = CType(TextBox6.Text, Single)
        courseCredit4 = CType(TextBox8.Text, Single)
        courseCredit5 = CType(TextBox10.Text, Single)
        courseCredit6 = CType(TextBox12.Text, Single)
        courseCredit7 = CType(TextBox14.Text, Single)

        ' A row's points are its earned value weighted by its course credit. For example, 9 earned
        ' on 2 credits gives 18.
        points1 = creditEarned1 * courseCredit1
        points2 = creditEarned2 * courseCredit2
        points3 = creditEarned3 * courseCredit3
        points4 = creditEarned4 * courseCredit4
        points5 = creditEarned5 * courseCredit5
        points6 = creditEarned6 * courseCredit6
        points7 = creditEarned7 * courseCredit7

        totalPoints = points1 + points2 + points3 + points4 + points5 + points6 + points7
        ' Only course credits are summed, so a row with credits but nothing earned still lowers
        ' the result. Adding 0 earned on 3 credits to rows totalling 50 points on 7 credits gives
        ' 50 / 10 = 5.
        totalCredits = courseCredit1 + courseCredit2 + courseCredit3 + courseCredit4 + courseCredit5 + courseCredit6 + courseCredit7

        ' With every course credit at zero, totalCredits is 0 and Single division yields NaN
        ' instead of throwing. Example: 8 earned on 4 credits and 6 earned on 3 gives totalPoints =
        ' 50, totalCredits = 7, sgpa ≈ 7.14.
        sgpa = totalPoints / totalCredits

        ' The Single is converted without rounding, so 50 / 7 shows all its digits. A zero credit
        ' total appears here as NaN text rather than as an error.
        TextBox15.Text = CType(sgpa, String)

        ' This notice appears only after a calculation succeeds, once the result is already shown.
        MsgBox("Software Developed By Er. Sample Developer           (+00-0000000000/dev@calc.example)")

    End Sub

    ''' <summary>
    ''' The Integer 0 is converted to the string "0" when assigned, and Button1 parses that back as
    ''' a Single zero.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        TextBox1.Text = CType(0, Int32)
        TextBox2.Text = CType(0, Int32)
        TextBox3.Text = CType(0, Int32)
        TextBox4.Text = CType(0, Int32)
        TextBox5.Text = CType(0, Int32)
        TextBox6.Text = CType(0, Int32)
        TextBox7.Text = CType(0, Int32)
        TextBox8.Text = CType(0, Int32)
        TextBox9.Text = CType(0, Int32)
        TextBox10.Text = CType(0, Int32)
        TextBox11.Text = CType(0, Int32)
        TextBox12.Text = CType(0, Int32)
        TextBox13.Text = CType(0, Int32)
        TextBox14.Text = CType(0, Int32)
        TextBox15.Text = CType(0, Int32)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load and Clear must zero the same fifteen boxes, since an empty box would make Calculate
        ' throw.
        TextBox1.Text = CType(0, Int32)
        TextBox2.Text = CType(0, Int32)
        TextBox3.Text = CType(0, Int32)
        TextBox4.Text = CType(0, Int32)
        TextBox5.Text = CType(0, Int32)
        TextBox6.Text = CType(0, Int32)
        TextBox7.Text = CType(0, Int32)
        TextBox8.Text = CType(0, Int32)
        TextBox9.Text = CType(0, Int32)
        TextBox10.Text = CType(0, Int32)
        TextBox11.Text = CType(0, Int32)
        TextBox12.Text = CType(0, Int32)
        TextBox13.Text = CType(0, Int32)
        TextBox14.Text = CType(0, Int32)
        ' Zeroing the result box as well means it shows 0 until the first calculation.
        TextBox15.Text = CType(0, Int32)

    End Sub
End Class
