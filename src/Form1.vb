''' <summary>
''' A four-function calculator with one memory, run by button clicks on the form. The current number
''' exists only as text in TextBox1: each handler parses it with CDbl, works on the Double, and
''' writes the result back through an implicit conversion to String. Digit keys build the number one
''' digit at a time, using pointPressed and decimalPlace. An operator key first runs the = handler
''' to apply any waiting operation, then stores the display as the left operand of its own operation
''' and sets the display back to 0. The memory keys add to, subtract from, recall and clear one
''' Double, and Label1 shows M while that Double is nonzero.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Only Button26 sets this, and it never sets it back, so the other keys are enabled once, on
    ''' the first press.
    ''' </summary>
    Private keysEnabled As Boolean = False
    ''' <summary>
    ''' augend, minuend, multiplicand and dividend hold the left operand of +, -, * and /, and
    ''' Nothing means no operation is waiting. memory holds the M keys' value, and 0 means empty.
    ''' </summary>
    Private augend, minuend, multiplicand, dividend As Double?, memory As Double
    ''' <summary>
    ''' True after the point key; digits then go after the point instead of shifting the value left.
    ''' Operator keys, =, CE, all-clear and MR set it back to False.
    ''' </summary>
    Private pointPressed As Boolean = False
    ''' <summary>
    ''' The place of the next digit after the point: 1 is tenths, 2 is hundredths. Each digit after
    ''' the point raises it by one, and every reset puts it back to 1.
    ''' </summary>
    Private decimalPlace As Integer = 1
    Private jed As Boolean = False


    ''' <summary>
    ''' Besides enabling the keys, every press works as all-clear.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        If keysEnabled = False Then
            Button1.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            Button7.Enabled = True
            Button8.Enabled = True
            Button9.Enabled = True
            Button10.Enabled = True
            Button11.Enabled = True
            Button12.Enabled = True
            Button13.Enabled = True
            Button14.Enabled = True
            Button15.Enabled = True
            Button16.Enabled = True
            Button17.Enabled = True
            Button18.Enabled = True
            Button19.Enabled = True
            Button20.Enabled = True
            Button21.Enabled = True
            Button22.Enabled = True
            Button23.Enabled = True
            Button24.Enabled = True
            Button25.Enabled = True
            keysEnabled = True
        End If
        ' The display, the decimal state and a waiting operation reset here. memory keeps its value.
        TextBox1.Text = "0"
        pointPressed = False
        decimalPlace = 1
        augend = Nothing
        minuend = Nothing
        multiplicand = Nothing
        dividend = Nothing
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Digit keys read the sign from the display, so later digits extend the number away from
        ' zero. For example, 12 negated gives -12, and a following 3 gives -123.
        TextBox1.Text = CDbl(TextBox1.Text) * (-1)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If pointPressed = False Then
            ' Before the point, a digit shifts the value one place left. For example, 12 becomes
            ' 12 * 10 + 1 = 121, and -12 becomes -12 * 10 - 1 = -121.
            TextBox1.Text = CDbl(TextBox1.Text) * 10 + If(CDbl(TextBox1.Text) < 0, -1, 1) * 1
        End If
        If pointPressed = True Then
            ' After the point, a digit adds digit * 10^-decimalPlace, or takes it away from a
            ' negative value. For example, 1.2 with decimalPlace = 2 becomes 1.2 + 0.01 * 1 = 1.21
            ' and decimalPlace becomes 3.
            TextBox1.Text = CDbl(TextBox1.Text) + If(CDbl(TextBox1.Text) < 0, -1, 1) * 10 ^ (-decimalPlace) * 1
            decimalPlace = decimalPlace + 1
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as Button3_Click with digit 2. For example, -3.1 with decimalPlace = 2 becomes
    ''' -3.1 + (-1) * 0.01 * 2 = -3.12.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If pointPressed = False Then
            TextBox1.Text = CDbl(TextBox1.Text) * 10 + If(CDbl(TextBox1.Text) < 0, -1, 1) * 2
        End If
        If pointPressed = True Then
            TextBox1.Text = CDbl(TextBox1.Text) + If(CDbl(TextBox1.Text) < 0, -1, 1) * 10 ^ (-decimalPlace) * 2
            decimalPlace = decimalPlace + 1
        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If pointPressed = False Then
            TextBox1.Text = CDbl(TextBox1.Text) * 10 + If(CDbl(TextBox1.Text) < 0, -1, 1) * 3
        End If
        If pointPressed = True Then
            TextBox1.Text = CDbl(TextBox1.Text) + If(CDbl(TextBox1.Text) < 0, -1, 1) * 10 ^ (-decimalPlace) * 3
            decimalPlace = decimalPlace + 1
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If pointPressed = False Then
            TextBox1.Text = CDbl(TextBox1.Text) * 10 + If(CDbl(TextBox1.Text) < 0, -1, 1) * 4
        End If
        If pointPressed = True Then
            TextBox1.Text = CDbl(TextBox1.Text) + If(CDbl(TextBox1.Text) < 0, -1, 1) * 10 ^ (-decimalPlace) * 4
            decimalPlace = decimalPlace + 1
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If pointPressed = False Then
            TextBox1.Text = CDbl(TextBox1.Text) * 10 + If(CDbl(TextBox1.Text) < 0, -1, 1) * 5
        End If
        If pointPressed = True Then
            TextBox1.Text = CDbl(TextBox1.Text) + If(CDbl(TextBox1.Text) < 0, -1, 1) * 10 ^ (-decimalPlace) * 5
            decimalPlace = decimalPlace + 1
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If pointPressed = False Then
            TextBox1.Text = CDbl(TextBox1.Text) * 10 + If(CDbl(TextBox1.Text) < 0, -1, 1) * 6
        End If
        If pointPressed = True Then
            TextBox1.Text = CDbl(TextBox1.Text) + If(CDbl(TextBox1.Text) < 0, -1, 1) * 10 ^ (-decimalPlace) * 6
            decimalPlace = decimalPlace + 1
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If pointPressed = False Then
            TextBox1.Text = CDbl(TextBox1.Text) * 10 + If(CDbl(TextBox1.Text) < 0, -1, 1) * 7
        End If
        If pointPressed = True Then
            TextBox1.Text = CDbl(TextBox1.Text) + If(CDbl(TextBox1.Text) < 0, -1, 1) * 10 ^ (-decimalPlace) * 7
            decimalPlace = decimalPlace + 1
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If pointPressed = False Then
            TextBox1.Text = CDbl(TextBox1.Text) * 10 + If(CDbl(TextBox1.Text) < 0, -1, 1) * 8
        End If

        If pointPressed = True Then
            TextBox1.Text = CDbl(TextBox1.Text) + If(CDbl(TextBox1.Text) < 0, -1, 1) * 10 ^ (-decimalPlace) * 8
            decimalPlace = decimalPlace + 1
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If pointPressed = False Then
            TextBox1.Text = CDbl(TextBox1.Text) * 10 + If(CDbl(TextBox1.Text) < 0, -1, 1) * 9
        End If
            If pointPressed = True Then
                TextBox1.Text = CDbl(TextBox1.Text) + If(CDbl(TextBox1.Text) < 0, -1, 1) * 10 ^ (-decimalPlace) * 9
                decimalPlace = decimalPlace + 1
            End If
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If pointPressed = False Then
            ' Before the point, 0 only multiplies by ten, so no sign test is needed: -4 becomes
            ' -40.
            TextBox1.Text = CDbl(TextBox1.Text) * 10
        End If
        If pointPressed = True Then
            ' This adds nothing, but moving decimalPlace on makes the next digit land one place
            ' further right.
            TextBox1.Text = CDbl(TextBox1.Text) + 10 ^ (-decimalPlace) * 0
            decimalPlace = decimalPlace + 1
        End If
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        ' A waiting operation is applied first, as = does, so 5 + 3 - 2 = gives 6.
        Button21_Click(sender, e)
        ' Button21_Click has just set augend to Nothing, unless the display held an infinity. In
        ' that case the check fails, so nothing is stored and the display stays as it is.
        If augend Is Nothing And TextBox1.Text <> "Infinity" And TextBox1.Text <> "-Infinity" Then
            augend = TextBox1.Text
            ' With the display at 0 and the decimal state reset, the next digits build the right
            ' operand from nothing.
            TextBox1.Text = "0"
            pointPressed = False
            decimalPlace = 1
        End If
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Button21_Click(sender, e)
        ' The stored value is the left side. Button21_Click computes minuend minus display, so 10
        ' - 4 = gives 6, not -2.
        If minuend Is Nothing And TextBox1.Text <> "Infinity" And TextBox1.Text <> "-Infinity" Then
            minuend = TextBox1.Text
            TextBox1.Text = "0"
            pointPressed = False
            decimalPlace = 1
        End If
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Button21_Click(sender, e)
        If multiplicand Is Nothing And TextBox1.Text <> "Infinity" And TextBox1.Text <> "-Infinity" Then
            multiplicand = TextBox1.Text
            TextBox1.Text = "0"
            pointPressed = False
            decimalPlace = 1
        End If
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Button21_Click(sender, e)
        ' The stored value is the numerator, so 8 / 2 = gives 8 / 2 = 4 in Button21_Click.
        If dividend Is Nothing And TextBox1.Text <> "Infinity" And TextBox1.Text <> "-Infinity" Then
            dividend = TextBox1.Text
            TextBox1.Text = "0"
            pointPressed = False
            decimalPlace = 1
        End If
    End Sub

    ''' <summary>
    ''' The pending operations run in the order +, -, *, / and each one uses the result of the one
    ''' before. Each operator key runs this first, so only one operation waits at a time.
    ''' Each operand is set back to Nothing once it is used.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        ' Each step tests the display again. Once a step's result shows as an infinity, the later
        ' steps are skipped and their operands stay set.
        If augend IsNot Nothing And TextBox1.Text <> "Infinity" And TextBox1.Text <> "-Infinity" Then
            TextBox1.Text = CDbl(TextBox1.Text) + augend
            augend = Nothing
            pointPressed = False
            decimalPlace = 1
        End If
        If minuend IsNot Nothing And TextBox1.Text <> "Infinity" And TextBox1.Text <> "-Infinity" Then
            ' The order of the operands matters here: minuend 10 with display 4 gives 10 - 4 = 6.
            TextBox1.Text = minuend - CDbl(TextBox1.Text)
            minuend = Nothing
            pointPressed = False
            decimalPlace = 1
        End If
        If multiplicand IsNot Nothing And TextBox1.Text <> "Infinity" And TextBox1.Text <> "-Infinity" Then
            TextBox1.Text = CDbl(TextBox1.Text) * multiplicand
            multiplicand = Nothing
            pointPressed = False
            decimalPlace = 1
        End If
        
        If dividend IsNot Nothing And TextBox1.Text <> "Infinity" And TextBox1.Text <> "-Infinity" Then
            ' Double division by zero does not throw: 8 / 0 gives positive infinity, and 0 / 0
            ' gives NaN.
            TextBox1.Text = dividend / CDbl(TextBox1.Text)
            dividend = Nothing
            pointPressed = False
            decimalPlace = 1
        End If
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Only the entry is cleared. The waiting operand stays, so 5 + 3 CE 4 = gives 9.
        TextBox1.Text = "0"
        pointPressed = False
        decimalPlace = 1
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' Squares the display; for example, -3 gives 9.
        TextBox1.Text = CDbl(TextBox1.Text) * CDbl(TextBox1.Text)
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' Reciprocal of the display; 0 gives positive infinity instead of an exception.
        TextBox1.Text = 1 / CDbl(TextBox1.Text)
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Math.Sqrt returns NaN for a negative value.
        TextBox1.Text = Math.Sqrt(CDbl(TextBox1.Text))
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' A second press keeps decimalPlace, so it has no further effect.
        pointPressed = True
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        ' The display is added to memory. As 0 there means empty, a sum of 0 clears the M sign.
        If CDbl(TextBox1.Text) <> 0 Then
            ' For example, memory 0 with display 4 becomes 4 and M is shown. A later display of -4
            ' brings the sum to 0, and the label clears.
            memory = memory + CDbl(TextBox1.Text)
            Label1.Text = If(memory <> 0, "M", "")
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Memory goes back to 0, its empty value, and the M sign goes with it.
        memory = 0
        Label1.Text = ""
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        ' Unlike M+, this runs even when the display is 0. Memory 5 with display 5 gives 0, which
        ' clears the label as empty memory.
        memory = memory - CDbl(TextBox1.Text)
        Label1.Text = If(memory <> 0, "M", "")
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        ' As after =, the decimal state resets, so a later digit extends the recalled value.
        If memory <> 0 Then
            ' For example, a recalled 2.5 followed by digit 3 gives 2.5 * 10 + 3 = 28.
            TextBox1.Text = memory
            pointPressed = False
            decimalPlace = 1
        End If
    End Sub
End Class
