Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' EE is used because VB names ignore case, so E would clash with the parameter e.
        Dim A, B, C, D, EE, F, G As Single
        Dim A1, B1, C1, D1, E1, F1, G1 As Single
        Dim u, v, w, x, y, z, k As Single
        Dim p, q, r, s, t, o, n As Single

        ' Odd-numbered boxes hold credits earned and even-numbered ones hold course credits. Empty
        ' or non-numeric text makes CType throw here.
        A1 = CType(TextBox1.Text, Single)
        B1 = CType(TextBox3.Text, Single)
        C1 = CType(TextBox5.Text, Single)
        D1 = CType(TextBox7.Text, Single)
        E1 = CType(TextBox9.Text, Single)
        F1 = CType(TextBox11.Text, Single)
        G1 = CType(TextBox13.Text, Single)

        A = CType(TextBox2.Text, Single)
        B = CType(TextBox4.Text, Single)
        C = CType(TextBox6.Text, Single)
        D = CType(TextBox8.Text, Single)
        EE = CType(TextBox10.Text, Single)
        F = CType(TextBox12.Text, Single)
        G = CType(TextBox14.Text, Single)

        u = A1 * A
        v = B1 * B
        w = C1 * C
        x = D1 * D
        y = E1 * EE
        z = F1 * F
        k = G1 * G

        p = u + v + w + x + y + z + k
        q = A + B + C + D + EE + F + G

        ' With every course credit at zero, q is 0 and Single division yields NaN instead of
        ' throwing. Example: 8 earned on 4 credits and 6 earned on 3 gives p = 50, q = 7, r ≈
        ' 7.14.
        r = p / q

        TextBox15.Text = CType(r, String)

        MsgBox("Software Developed By Er. Sample Developer           (+00-0000000000/dev@calc.example)")

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        TextBox1.Text = "0"
        TextBox2.Text = "0"
        TextBox3.Text = "0"
        TextBox4.Text = "0"
        TextBox5.Text = "0"
        TextBox6.Text = "0"
        TextBox7.Text = "0"
        TextBox8.Text = "0"
        TextBox9.Text = "0"
        TextBox10.Text = "0"
        TextBox11.Text = "0"
        TextBox12.Text = "0"
        TextBox13.Text = "0"
        TextBox14.Text = "0"
        TextBox15.Text = "0"

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load and Clear must zero the same fifteen boxes, since an empty box would make Calculate
        ' throw.
        TextBox1.Text = "0"
        TextBox2.Text = "0"
        TextBox3.Text = "0"
        TextBox4.Text = "0"
        TextBox5.Text = "0"
        TextBox6.Text = "0"
        TextBox7.Text = "0"
        TextBox8.Text = "0"
        TextBox9.Text = "0"
        TextBox10.Text = "0"
        TextBox11.Text = "0"
        TextBox12.Text = "0"
        TextBox13.Text = "0"
        TextBox14.Text = "0"
        TextBox15.Text = "0"

    End Sub
End Class
