' Limits typing in the form's numeric text boxes to digits and one decimal point with at most two
' digits after it. Each handler is tied by its Handles clause to one WithEvents text box declared
' in frmTank.vb. It checks the key against that box's Text, SelectionStart and SelectionLength as
' they stand before the character goes in. Control characters pass untouched, anything other than
' a digit or a period is swallowed by setting e.Handled, and once a period is present a digit is
' refused only when two or more digits already follow the point, the caret is after it and nothing
' is selected. The handlers keep no state and share none, so changing the rule means changing
' every handler, including those for TextBox45 to TextBox51 in frmTank.vb.
Partial Class frmTank
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rule for TextBox3; the handlers after it repeat it line for line with only the box name
    ''' changed, so the worked cases given with each of them hold for all.
    ''' </summary>
    Private Sub TextBox3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        ' Backspace, Enter and the Ctrl+C, Ctrl+V and Ctrl+X keys arrive as control characters and
        ' skip every check, which is what lets a value that already has two decimals still be
        ' shortened or edited.
        If Not Char.IsControl(e.KeyChar) Then
            ' Char.IsDigit accepts any Unicode decimal digit, not only 0 to 9; the period is the
            ' one separator allowed, so a comma, as in "3,5", falls to the Else at the end.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                ' With no period yet, any digit or a period is let through wherever the caret is,
                ' so an empty box takes "." as its first character.
                If TextBox3.Text.Contains(".") Then
                    ' Element 1 of the split is the text after the point. A second period is never
                    ' accepted by typing, so this element holds the decimal part. "12.3" gives
                    ' "3", length 1, so one more digit is allowed. "12." gives "", length 0. A
                    ' digit typed before the point, or over a selection, adds no decimal.
                    If TextBox3.Text.Split(".")(1).Length < 2 Or TextBox3.SelectionStart <= TextBox3.Text.IndexOf(".") Or TextBox3.SelectionLength > 0 Then
                        ' Here only digits may follow, so a second period is refused
                        ' here. For example, "12.3" accepts "4" to become "12.34" but does not
                        ' accept ".".
                        If Not Char.IsDigit(e.KeyChar) Then
                            ' Even with the existing point inside a selection, a typed period is
                            ' swallowed, because the test above looks only at Text; selecting all
                            ' of "12.34" and typing "." leaves it unchanged.
                            e.Handled = True
                        End If
                    Else
                        ' Two decimals are already present and the key would go after them, so
                        ' every digit and period is refused. "12.34" stays as it is when typed at
                        ' its end.
                        e.Handled = True
                    End If
                End If
            Else
                ' Letters, spaces, "-" and "+" end here; with e.Handled set the TextBox never
                ' inserts the character, so a negative value can't be typed.
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Caret just before the point: in "12.34" with SelectionStart 2 and IndexOf 2, the second test
    ''' is true, so "9" gives "129.34" though two decimals are already there.
    ''' </summary>
    Private Sub TextBox4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox4.Text.Contains(".") Then
                    ' The Split is reached only after Contains found a period, so it yields at
                    ' least two elements and index 1 exists; VB's Or evaluates all three tests
                    ' every time.
                    If TextBox4.Text.Split(".")(1).Length < 2 Or TextBox4.SelectionStart <= TextBox4.Text.IndexOf(".") Or TextBox4.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox5.Text.Contains(".") Then
                    ' Selection case: in "12.34" with "34" selected, SelectionLength is 2, so "5"
                    ' passes and replaces it, giving "12.5".
                    If TextBox5.Text.Split(".")(1).Length < 2 Or TextBox5.SelectionStart <= TextBox5.Text.IndexOf(".") Or TextBox5.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox6_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                ' A box holding only "." splits into two empty elements; the decimal part has
                ' length 0, so "5" is accepted and gives ".5".
                If TextBox6.Text.Contains(".") Then
                    If TextBox6.Text.Split(".")(1).Length < 2 Or TextBox6.SelectionStart <= TextBox6.Text.IndexOf(".") Or TextBox6.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox7_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                ' The period can be typed in the middle of existing digits: "1234" with the caret
                ' after "12" has no period, so "." goes in and gives "12.34".
                If TextBox7.Text.Contains(".") Then
                    If TextBox7.Text.Split(".")(1).Length < 2 Or TextBox7.SelectionStart <= TextBox7.Text.IndexOf(".") Or TextBox7.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox8_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                ' With the caret at the start of "123", "." gives ".123", three decimals; after
                ' that a digit at the end is refused, since 3 is not below 2 and the caret is past
                ' the point, while a digit before the point still goes in.
                If TextBox8.Text.Contains(".") Then
                    If TextBox8.Text.Split(".")(1).Length < 2 Or TextBox8.SelectionStart <= TextBox8.Text.IndexOf(".") Or TextBox8.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles needs TextBox9 declared WithEvents in frmTank.vb; renaming the box means renaming it
    ''' in this clause and in every line of the body, which names the box directly and never reads
    ''' sender.
    ''' </summary>
    Private Sub TextBox9_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox9.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox9.Text.Contains(".") Then
                    If TextBox9.Text.Split(".")(1).Length < 2 Or TextBox9.SelectionStart <= TextBox9.Text.IndexOf(".") Or TextBox9.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The handler only filters: it never writes Text, and leaving e.Handled False is what lets the
    ''' TextBox insert an accepted key.
    ''' </summary>
    Private Sub TextBox10_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox10.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox10.Text.Contains(".") Then
                    If TextBox10.Text.Split(".")(1).Length < 2 Or TextBox10.SelectionStart <= TextBox10.Text.IndexOf(".") Or TextBox10.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Nothing limits the digits before the point or leading zeros: "00" and "123456789" are
    ''' accepted, since the decimal checks only run once a period exists.
    ''' </summary>
    Private Sub TextBox11_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox11.Text.Contains(".") Then
                    If TextBox11.Text.Split(".")(1).Length < 2 Or TextBox11.SelectionStart <= TextBox11.Text.IndexOf(".") Or TextBox11.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox12_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox12.Text.Contains(".") Then
                    ' Caret at index 0 of "5.25": SelectionStart 0 is not greater than IndexOf 1,
                    ' so "1" gives "15.25".
                    If TextBox12.Text.Split(".")(1).Length < 2 Or TextBox12.SelectionStart <= TextBox12.Text.IndexOf(".") Or TextBox12.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox13_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox13.Text.Contains(".") Then
                    ' Caret right after the point in "7.25": SelectionStart 2 is greater than
                    ' IndexOf 1, the decimal part has length 2 and nothing is selected, so "9" is
                    ' refused even though it would land before the "2".
                    If TextBox13.Text.Split(".")(1).Length < 2 Or TextBox13.SelectionStart <= TextBox13.Text.IndexOf(".") Or TextBox13.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Backspace on "12.34" passes at the IsControl test and leaves "12.3"; the decimal part is
    ''' then 1 long, so one digit can be typed at the end again.
    ''' </summary>
    Private Sub TextBox14_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox14.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox14.Text.Contains(".") Then
                    If TextBox14.Text.Split(".")(1).Length < 2 Or TextBox14.SelectionStart <= TextBox14.Text.IndexOf(".") Or TextBox14.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter is a control character, so it is never swallowed by this handler.
    ''' </summary>
    Private Sub TextBox15_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox15.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox15.Text.Contains(".") Then
                    If TextBox15.Text.Split(".")(1).Length < 2 Or TextBox15.SelectionStart <= TextBox15.Text.IndexOf(".") Or TextBox15.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox16_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox16.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox16.Text.Contains(".") Then
                    If TextBox16.Text.Split(".")(1).Length < 2 Or TextBox16.SelectionStart <= TextBox16.Text.IndexOf(".") Or TextBox16.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                ' A space is neither digit nor period and is swallowed here, so grouped values
                ' such as "1 000" can't be typed.
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox17_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox17.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox17.Text.Contains(".") Then
                    ' One decimal left: "0.5" with the caret at the end splits to "5", length 1,
                    ' so "5" gives "0.55"; the next "5" finds length 2 and goes to the Else.
                    If TextBox17.Text.Split(".")(1).Length < 2 Or TextBox17.SelectionStart <= TextBox17.Text.IndexOf(".") Or TextBox17.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox19_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox19.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                ' Contains must come before the Split below: for "12" Split returns one element,
                ' and reading index 1 would throw IndexOutOfRangeException.
                If TextBox19.Text.Contains(".") Then
                    If TextBox19.Text.Split(".")(1).Length < 2 Or TextBox19.SelectionStart <= TextBox19.Text.IndexOf(".") Or TextBox19.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox20_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox20.Text.Contains(".") Then
                    ' IndexOf finds the first period and, with Contains true, is never -1, so
                    ' SelectionStart is always compared with a real position.
                    If TextBox20.Text.Split(".")(1).Length < 2 Or TextBox20.SelectionStart <= TextBox20.Text.IndexOf(".") Or TextBox20.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox21_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox21.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox21.Text.Contains(".") Then
                    ' With all of "12.34" selected, SelectionLength 5 lets "7" through, and the
                    ' box becomes "7".
                    If TextBox21.Text.Split(".")(1).Length < 2 Or TextBox21.SelectionStart <= TextBox21.Text.IndexOf(".") Or TextBox21.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Nothing here parses the text, so values such as "." or "5." stay in the box if the user
    ''' leaves it that way.
    ''' </summary>
    Private Sub TextBox22_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox22.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox22.Text.Contains(".") Then
                    If TextBox22.Text.Split(".")(1).Length < 2 Or TextBox22.SelectionStart <= TextBox22.Text.IndexOf(".") Or TextBox22.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox23_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox23.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox23.Text.Contains(".") Then
                    ' After "5." the part after the point is empty, length 0, so "0" is accepted
                    ' and gives "5.0".
                    If TextBox23.Text.Split(".")(1).Length < 2 Or TextBox23.SelectionStart <= TextBox23.Text.IndexOf(".") Or TextBox23.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox24_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox24.KeyPress
        ' Ctrl+A, Ctrl+C and Ctrl+X reach KeyPress as control characters and pass this first test,
        ' so selecting and copying are not affected.
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox24.Text.Contains(".") Then
                    If TextBox24.Text.Split(".")(1).Length < 2 Or TextBox24.SelectionStart <= TextBox24.Text.IndexOf(".") Or TextBox24.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox25_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox25.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            ' Only the period counts as the decimal point: "3,5" can't be typed, whatever number
            ' format the computer uses.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox25.Text.Contains(".") Then
                    If TextBox25.Text.Split(".")(1).Length < 2 Or TextBox25.SelectionStart <= TextBox25.Text.IndexOf(".") Or TextBox25.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox26_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox26.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox26.Text.Contains(".") Then
                    ' For a period this test decides nothing: the If below refuses it and the Else
                    ' refuses it too, so only digits depend on the outcome.
                    If TextBox26.Text.Split(".")(1).Length < 2 Or TextBox26.SelectionStart <= TextBox26.Text.IndexOf(".") Or TextBox26.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox27_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox27.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox27.Text.Contains(".") Then
                    ' Caret between the point and the digit in "1.2": the decimal part has length
                    ' 1, so "9" is accepted and gives "1.92".
                    If TextBox27.Text.Split(".")(1).Length < 2 Or TextBox27.SelectionStart <= TextBox27.Text.IndexOf(".") Or TextBox27.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox28_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox28.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox28.Text.Contains(".") Then
                    ' Caret at the end of "12.34": decimal length 2, SelectionStart 5 is past
                    ' IndexOf 2 and nothing is selected, so all three tests fail and the key is
                    ' refused in the Else.
                    If TextBox28.Text.Split(".")(1).Length < 2 Or TextBox28.SelectionStart <= TextBox28.Text.IndexOf(".") Or TextBox28.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the key being pressed is checked, against the text as it stands before that key is
    ''' inserted; that is why "&lt; 2" still lets the second decimal in.
    ''' </summary>
    Private Sub TextBox29_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox29.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox29.Text.Contains(".") Then
                    If TextBox29.Text.Split(".")(1).Length < 2 Or TextBox29.SelectionStart <= TextBox29.Text.IndexOf(".") Or TextBox29.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox30_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox30.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox30.Text.Contains(".") Then
                    ' An exponent such as "1e5" can't be typed: "e" is neither digit nor period
                    ' and is refused.
                    If TextBox30.Text.Split(".")(1).Length < 2 Or TextBox30.SelectionStart <= TextBox30.Text.IndexOf(".") Or TextBox30.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' From an empty box, "0" then "." then "7" then "5" give "0.75"; each key is judged against
    ''' the text left by the key before.
    ''' </summary>
    Private Sub TextBox31_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox31.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox31.Text.Contains(".") Then
                    If TextBox31.Text.Split(".")(1).Length < 2 Or TextBox31.SelectionStart <= TextBox31.Text.IndexOf(".") Or TextBox31.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox32_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox32.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox32.Text.Contains(".") Then
                    ' With only "4" of "12.34" selected, "5" passes on SelectionLength 1 and
                    ' replaces it, giving "12.35".
                    If TextBox32.Text.Split(".")(1).Length < 2 Or TextBox32.SelectionStart <= TextBox32.Text.IndexOf(".") Or TextBox32.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox33_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox33.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox33.Text.Contains(".") Then
                    ' Selecting just the point of "12.34" and typing "5" passes on the selection
                    ' test and gives "12534", a value with no point.
                    If TextBox33.Text.Split(".")(1).Length < 2 Or TextBox33.SelectionStart <= TextBox33.Text.IndexOf(".") Or TextBox33.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing the box in code, as limpiarValores does, raises no KeyPress, so only typed keys go
    ''' through this check.
    ''' </summary>
    Private Sub TextBox34_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox34.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox34.Text.Contains(".") Then
                    If TextBox34.Text.Split(".")(1).Length < 2 Or TextBox34.SelectionStart <= TextBox34.Text.IndexOf(".") Or TextBox34.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox35_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox35.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox35.Text.Contains(".") Then
                    ' In "99.99" with the caret at 0, SelectionStart 0 is not past IndexOf 2, so
                    ' "1" gives "199.99"; the two-decimal limit never caps the whole part.
                    If TextBox35.Text.Split(".")(1).Length < 2 Or TextBox35.SelectionStart <= TextBox35.Text.IndexOf(".") Or TextBox35.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The boxes are filtered independently: two decimals in another box have no effect here, since
    ''' only TextBox36's own properties are read.
    ''' </summary>
    Private Sub TextBox36_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox36.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox36.Text.Contains(".") Then
                    If TextBox36.Text.Split(".")(1).Length < 2 Or TextBox36.SelectionStart <= TextBox36.Text.IndexOf(".") Or TextBox36.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox37_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox37.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox37.Text.Contains(".") Then
                    ' Starting from ".", "1" and "2" give ".12"; a third digit at the end is then
                    ' refused, the caret being past the point at index 0.
                    If TextBox37.Text.Split(".")(1).Length < 2 Or TextBox37.SelectionStart <= TextBox37.Text.IndexOf(".") Or TextBox37.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A key refused here leaves the caret and any selection where they were, since the TextBox
    ''' never handles it.
    ''' </summary>
    Private Sub TextBox38_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox38.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox38.Text.Contains(".") Then
                    If TextBox38.Text.Split(".")(1).Length < 2 Or TextBox38.SelectionStart <= TextBox38.Text.IndexOf(".") Or TextBox38.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox39_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox39.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox39.Text.Contains(".") Then
                    ' With the caret at the point's own index in "3.14", SelectionStart equals
                    ' IndexOf, so "<=" treats it as before the point and "2" gives "32.14".
                    If TextBox39.Text.Split(".")(1).Length < 2 Or TextBox39.SelectionStart <= TextBox39.Text.IndexOf(".") Or TextBox39.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A single selected digit after the point still counts: "8.75" with "5" selected accepts "0"
    ''' and gives "8.70".
    ''' </summary>
    Private Sub TextBox40_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox40.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox40.Text.Contains(".") Then
                    If TextBox40.Text.Split(".")(1).Length < 2 Or TextBox40.SelectionStart <= TextBox40.Text.IndexOf(".") Or TextBox40.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub TextBox41_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox41.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox41.Text.Contains(".") Then
                    ' Text that already has more than two decimals, such as "1.234", refuses
                    ' digits after the point until Backspace brings the decimal part below two.
                    If TextBox41.Text.Split(".")(1).Length < 2 Or TextBox41.SelectionStart <= TextBox41.Text.IndexOf(".") Or TextBox41.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' With "12" selected in "12.34", SelectionLength lets "5" through even though two decimals are
    ''' present, giving "5.34".
    ''' </summary>
    Private Sub TextBox42_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox42.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox42.Text.Contains(".") Then
                    If TextBox42.Text.Split(".")(1).Length < 2 Or TextBox42.SelectionStart <= TextBox42.Text.IndexOf(".") Or TextBox42.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Step by step from "100": "." gives "100.", "2" gives "100.2", "5" gives "100.25", and a
    ''' further "0" at the end is refused.
    ''' </summary>
    Private Sub TextBox43_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox43.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox43.Text.Contains(".") Then
                    If TextBox43.Text.Split(".")(1).Length < 2 Or TextBox43.SelectionStart <= TextBox43.Text.IndexOf(".") Or TextBox43.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' TextBox45 to TextBox51 in frmTank.vb keep the same checks, splitting on the Char literal
    ''' "."c to the same effect.
    ''' </summary>
    Private Sub TextBox44_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox44.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Then
                If TextBox44.Text.Contains(".") Then
                    If TextBox44.Text.Split(".")(1).Length < 2 Or TextBox44.SelectionStart <= TextBox44.Text.IndexOf(".") Or TextBox44.SelectionLength > 0 Then
                        If Not Char.IsDigit(e.KeyChar) Then
                            e.Handled = True
                        End If
                    Else
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub

End Class
