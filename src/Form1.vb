''' <summary>
''' Builds an arithmetic or geometric sequence from two typed first terms and a term count, and
''' lists the terms joined by the Persian comma so they can be copied to the clipboard. Each
''' TextChanged handler passes its box through NumberText, then enables the matching generate button
''' only while the inputs pass its checks. The generate handlers keep the difference or ratio as
''' text in a label and read it back on every step. They also reset the shared field a before
''' looping.
''' </summary>
Public Class Form1
    Dim a As Integer = 2
    ' A number still being typed (an optional sign, digits and at most one point) stays as it is;
    ' other text becomes its Val, written with the period that Val reads.
    Private Function NumberText(ByVal text As String) As String
        ' The pattern also matches "", "-", "." and "-.", so partial entries survive; "12a" fails
        ' and Val turns it into "12". The rewritten text matches on the next TextChanged, so the
        ' handler settles after one extra pass.
        If Regex.IsMatch(text, "^-?[0-9]*\.?[0-9]*$") Then Return text
        Return Val(text).ToString(CultureInfo.InvariantCulture)
    End Function

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Beep()
        Beep()
        حسابی.Enabled = True
        هندسی.Enabled = False
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Beep()
        Beep()
        حسابی.Enabled = False
        هندسی.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The first two terms are written directly, so counting from 2 to count minus 1 adds the
        ' rest. For example, 1 and 3 with count 5 give d = 2 and add 5, 7 and 9.
        a = 2
        jomleha.Text = ""
        ' The difference is kept in the hidden label d, written by Str and read back by Val on each
        ' step: both use the period, whatever the culture.
        d.Text = Str(Val(TextBox2.Text) - Val(TextBox1.Text))
        jomleha.Text = TextBox1.Text + "،" + TextBox2.Text
        Dim term As Double = Val(TextBox2.Text)
        ' With a count of 1 or 2 the loop runs no passes, and both typed terms are still shown.
        For i As Double = a To Val(TextBox3.Text) - 1
            ' The new term is formatted by the & conversion of a Double rather than with the
            ' invariant culture.
            jomleha.Text &= "،" & term + Val(d.Text)
            a = a + 1
            term = term + Val(d.Text)
        Next

        Button2.Enabled = True

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Clipboard.SetText(jomleha.Text)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox1.Text = NumberText(TextBox1.Text)
        ' The "0" checks compare text only, so "0.0" or "-0" still enable the button.
        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox2.Text <> "0" And TextBox3.Text <> "" And TextBox3.Text <> "0" Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        TextBox2.Text = NumberText(TextBox2.Text)
        ' Rewriting TextBox1 through Val turns an empty or partial first term into "0". That
        ' raises TextBox1_TextChanged before this handler's own check runs.
        TextBox1.Text = Val(TextBox1.Text).ToString(CultureInfo.InvariantCulture)
        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox2.Text <> "0" And TextBox3.Text <> "" And TextBox3.Text <> "0" Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        TextBox3.Text = NumberText(TextBox3.Text)
        TextBox1.Text = Val(TextBox1.Text).ToString(CultureInfo.InvariantCulture)
        If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox2.Text <> "0" And TextBox3.Text <> "" And TextBox3.Text <> "0" Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Str gives positive values a leading space, which Val skips. For example, 2 and 6 with n
        ' = 4 give q = 3 and add 18 and 54.
        q.Text = Str(Val(a2.Text) / Val(a1.Text))
        a = 2
        jomles.Text = ""
        jomles.Text = a1.Text + "،" + a2.Text
        Dim term As Double = Val(a2.Text)
        For i As Double = a To Val(n.Text) - 1
            ' Each pass multiplies the previous term by q, so terms can overflow to infinity or
            ' round for large n.
            jomles.Text &= "،" & term * Val(q.Text)
            a = a + 1
            term = term * Val(q.Text)
        Next

        Button3.Enabled = True
    End Sub

    Private Sub a1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a1.TextChanged
        a1.Text = NumberText(a1.Text)
        ' The ratio divides by the first term, so it must not be 0.
        If a1.Text <> "" And Val(a1.Text) <> 0 And a2.Text <> "" And a2.Text <> "0" And n.Text <> "" And n.Text <> "0" Then
            Button4.Enabled = True
        Else
            Button4.Enabled = False
        End If
    End Sub

    Private Sub a2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a2.TextChanged
        a2.Text = NumberText(a2.Text)
        If a1.Text <> "" And Val(a1.Text) <> 0 And a2.Text <> "" And a2.Text <> "0" And n.Text <> "" And n.Text <> "0" Then
            Button4.Enabled = True
        Else
            Button4.Enabled = False
        End If
    End Sub

    Private Sub n_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n.TextChanged
        n.Text = NumberText(n.Text)
        If a1.Text <> "" And Val(a1.Text) <> 0 And a2.Text <> "" And a2.Text <> "0" And n.Text <> "" And n.Text <> "0" Then
            Button4.Enabled = True
        Else
            Button4.Enabled = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Clipboard.SetText(jomles.Text)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        End
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The reading-order flags show Label4's text right-aligned for right-to-left reading.
        MsgBox(Label4.Text, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "درباره برنامه ...")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Process.Start hands the address to the shell, which opens it in the default browser.
        Process.Start("Http://www.sample-blog.example")
    End Sub
End Class
