' Turns colour-band choices on a resistor colour-code form into numbers. Each band's list maps the
' chosen colour name to a digit, a power-of-ten multiplier, a tolerance percentage or a
' temperature coefficient, paints that band's label in the matching colour, and writes the number
' into a text box. For the digit, multiplier and tolerance bands, it then calls Calculate5Band or
' Calculate6Band so the result is refreshed after every selection. Other handlers rewrite numeric
' text in a short form with a K or M suffix whenever a box's text changes. Two menu handlers end
' the program or show an about box.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fourth band of the five-band panel: the multiplier is ten to the power of the colour's
    ''' digit, from Black (1) up to White (1000000000). For example, Orange puts 1000 into t44. If
    ''' the selected item matches no case, the multiplier stays 0 and the label keeps whatever
    ''' colour it had before.
    ''' </summary>
    Private Sub lst5b4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst5b4.SelectedIndexChanged
        Dim multiplier As Decimal = 0
        Select Case lst5b4.SelectedItem
            Case "Black"
                multiplier = 1
                lbl5b4.BackColor = System.Drawing.Color.Black
            Case "Brown"
                multiplier = 10
                lbl5b4.BackColor = System.Drawing.Color.SaddleBrown
            Case "Red"
                multiplier = 100
                lbl5b4.BackColor = System.Drawing.Color.Red
            Case "Orange"
                multiplier = 1000
                lbl5b4.BackColor = System.Drawing.Color.DarkOrange
            Case "Yellow"
                multiplier = 10000
                lbl5b4.BackColor = System.Drawing.Color.Yellow
            Case "Green"
                multiplier = 100000
                lbl5b4.BackColor = System.Drawing.Color.Green
            Case "Blue"
                multiplier = 1000000
                lbl5b4.BackColor = System.Drawing.Color.Blue
            Case "Violet"
                multiplier = 10000000
                lbl5b4.BackColor = System.Drawing.Color.DarkViolet
            Case "Grey"
                multiplier = 100000000
                lbl5b4.BackColor = System.Drawing.Color.Gray
            Case "White"
                multiplier = 1000000000
                lbl5b4.BackColor = System.Drawing.Color.White
            ' Gold and Silver scale the value down by 10 and 100 instead of up, which allows
            ' results below ten.
            Case "Gold"
                multiplier = 0.1
                lbl5b4.BackColor = System.Drawing.Color.Gold
            Case "Silver"
                multiplier = 0.01
                lbl5b4.BackColor = System.Drawing.Color.Silver
        End Select
        ' The box is written before Calculate5Band is called, so anything that routine reads from
        ' t44 already holds the new multiplier.
        t44.Text = multiplier
        Calculate5Band()
    End Sub
    ''' <summary>
    ''' Tolerance band of the five-band panel, as a percentage. Black, Orange, Yellow and White have
    ''' no case here, so choosing them writes 0 to t55 and leaves lbl5b5 unchanged.
    ''' </summary>
    Private Sub lst5b5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst5b5.SelectedIndexChanged
        Dim tolerance As Decimal = 0
        Select Case lst5b5.SelectedItem
            Case "Brown"
                tolerance = 1
                lbl5b5.BackColor = System.Drawing.Color.SaddleBrown
            Case "Red"
                tolerance = 2
                lbl5b5.BackColor = System.Drawing.Color.Red
            Case "Green"
                tolerance = 0.5
                lbl5b5.BackColor = System.Drawing.Color.Green
            Case "Blue"
                tolerance = 0.25
                lbl5b5.BackColor = System.Drawing.Color.Blue
            Case "Violet"
                tolerance = 0.1
                lbl5b5.BackColor = System.Drawing.Color.DarkViolet
            Case "Grey"
                tolerance = 0.05
                lbl5b5.BackColor = System.Drawing.Color.Gray
            Case "Gold"
                tolerance = 5
                lbl5b5.BackColor = System.Drawing.Color.Gold
            Case "Silver"
                tolerance = 10
                lbl5b5.BackColor = System.Drawing.Color.Silver

        End Select
        ' As with the multiplier, the value is stored before the recalculation so the
        ' recalculation sees the current tolerance.
        t55.Text = tolerance
        Calculate5Band()
    End Sub
    ''' <summary>
    ''' Shortens the number typed in TextBox11 and writes it into TextBox22. Values of 1000000 or
    ''' more are divided by a million and get "M", values from 1000 up to just below a million are
    ''' divided by 1000 and get "K", and smaller values are copied as they are. For example, 4700
    ''' gives "4.7K" and 2200000 gives "2.2M". CDbl throws if the text is not numeric, empty text
    ''' included.
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        If CDbl(TextBox11.Text) >= 1000000 Then TextBox22.Text = CDbl(TextBox11.Text) / 1000000 & "M"
        ' The two bounds keep the three ranges disjoint, so only one of the three assignments runs
        ' for any number.
        If CDbl(TextBox11.Text) >= 1000 And CDbl(TextBox11.Text) < 1000000 Then TextBox22.Text = CDbl(TextBox11.Text) / 1000 & "K"
        ' Here the original text is copied unchanged rather than reparsed, so its formatting is
        ' kept; zero and negative numbers also land here.
        If CDbl(TextBox11.Text) < 1000 Then TextBox22.Text = (TextBox11.Text)
    End Sub
    ''' <summary>
    ''' Same K/M shortening as the TextBox11 handler, but the number is read from TextBox66. The
    ''' short form is written back into TextBox44, the same box whose change raised this event.
    ''' </summary>
    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        If CDbl(TextBox66.Text) >= 1000000 Then TextBox44.Text = CDbl(TextBox66.Text) / 1000000 & "M"
        If CDbl(TextBox66.Text) >= 1000 And CDbl(TextBox66.Text) < 1000000 Then TextBox44.Text = CDbl(TextBox66.Text) / 1000 & "K"
        If CDbl(TextBox66.Text) < 1000 Then TextBox44.Text = (TextBox66.Text)
    End Sub
    ''' <summary>
    ''' Same shortening again: the number comes from TextBox77 and the short form goes into
    ''' TextBox55, the box that raised the event.
    ''' </summary>
    Private Sub TextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.TextChanged
        If CDbl(TextBox77.Text) >= 1000000 Then TextBox55.Text = CDbl(TextBox77.Text) / 1000000 & "M"
        If CDbl(TextBox77.Text) >= 1000 And CDbl(TextBox77.Text) < 1000000 Then TextBox55.Text = CDbl(TextBox77.Text) / 1000 & "K"
        If CDbl(TextBox77.Text) < 1000 Then TextBox55.Text = (TextBox77.Text)
    End Sub
    ''' <summary>
    ''' Sixth band of the six-band panel, the temperature coefficient in parts per million. Black,
    ''' Green, Grey, Gold and Silver have no case, so they leave ppm at 0 and the label's colour
    ''' unchanged.
    ''' </summary>
    Private Sub lst6b6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst6b6.SelectedIndexChanged
        Dim ppm As Decimal = 0
        Select Case lst6b6.SelectedItem
            Case "Brown"
                ppm = 100
                lbl6b6.BackColor = System.Drawing.Color.SaddleBrown
            Case "Red"
                ppm = 50
                lbl6b6.BackColor = System.Drawing.Color.Red
            Case "Orange"
                ppm = 15
                lbl6b6.BackColor = System.Drawing.Color.DarkOrange
            Case "Yellow"
                ppm = 25
                lbl6b6.BackColor = System.Drawing.Color.Yellow
            Case "Blue"
                ppm = 10
                lbl6b6.BackColor = System.Drawing.Color.Blue
            Case "Violet"
                ppm = 5
                lbl6b6.BackColor = System.Drawing.Color.DarkViolet
            Case "White"
                ppm = 1
                lbl6b6.BackColor = System.Drawing.Color.White
        End Select
        ' Unlike the other band handlers, this one writes its value without a following calculation.
        TextBox13.Text = ppm
    End Sub
    ''' <summary>
    ''' First digit of the six-band panel. Each colour's digit equals its position in the
    ''' Brown-to-White sequence. There is no Black case, so Black gives the same 0 as an unmatched
    ''' item.
    ''' </summary>
    Private Sub lst6b1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst6b1.SelectedIndexChanged
        Dim nums As Decimal = 0
        Select Case lst6b1.SelectedItem
            Case "Brown"
                nums = 1
                lbl6b1.BackColor = System.Drawing.Color.SaddleBrown
            Case "Red"
                nums = 2
                lbl6b1.BackColor = System.Drawing.Color.Red
            Case "Orange"
                nums = 3
                lbl6b1.BackColor = System.Drawing.Color.DarkOrange
            Case "Yellow"
                nums = 4
                lbl6b1.BackColor = System.Drawing.Color.Yellow
            Case "Green"
                nums = 5
                lbl6b1.BackColor = System.Drawing.Color.Green
            Case "Blue"
                nums = 6
                lbl6b1.BackColor = System.Drawing.Color.Blue
            Case "Violet"
                nums = 7
                lbl6b1.BackColor = System.Drawing.Color.DarkViolet
            Case "Grey"
                nums = 8
                lbl6b1.BackColor = System.Drawing.Color.Gray
            Case "White"
                nums = 9
                lbl6b1.BackColor = System.Drawing.Color.White
        End Select
        ' The digit goes into t111 before Calculate6Band runs, so the recalculation uses the new
        ' first digit.
        t111.Text = nums
        Calculate6Band()
    End Sub
    ''' <summary>
    ''' Second digit of the six-band panel, covering the full Black-0 to White-9 range, with each
    ''' colour's digit equal to its position in that sequence.
    ''' </summary>
    Private Sub lst6b2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst6b2.SelectedIndexChanged
        Dim nums As Decimal = 0
        Select Case lst6b2.SelectedItem
            Case "Black"
                ' This assignment repeats the starting value; the case exists mainly so that Black
                ' paints lbl6b2 black.
                nums = 0
                lbl6b2.BackColor = System.Drawing.Color.Black
            Case "Brown"
                nums = 1
                lbl6b2.BackColor = System.Drawing.Color.SaddleBrown
            Case "Red"
                nums = 2
                lbl6b2.BackColor = System.Drawing.Color.Red
            Case "Orange"
                nums = 3
                lbl6b2.BackColor = System.Drawing.Color.DarkOrange
            Case "Yellow"
                nums = 4
                lbl6b2.BackColor = System.Drawing.Color.Yellow
            Case "Green"
                nums = 5
                lbl6b2.BackColor = System.Drawing.Color.Green
            Case "Blue"
                nums = 6
                lbl6b2.BackColor = System.Drawing.Color.Blue
            Case "Violet"
                nums = 7
                lbl6b2.BackColor = System.Drawing.Color.DarkViolet
            Case "Grey"
                nums = 8
                lbl6b2.BackColor = System.Drawing.Color.Gray
            Case "White"
                nums = 9
                lbl6b2.BackColor = System.Drawing.Color.White
        End Select
        ' The digit is stored in t222 ahead of the recalculation, as in the other band handlers.
        t222.Text = nums
        Calculate6Band()
    End Sub
    ''' <summary>
    ''' Third digit of the six-band panel, with the same Black-0 to White-9 mapping as the second
    ''' digit. The only difference is that it writes t333 and colours lbl6b3.
    ''' </summary>
    Private Sub lst6b3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst6b3.SelectedIndexChanged
        Dim nums As Decimal = 0
        Select Case lst6b3.SelectedItem
            Case "Black"
                nums = 0
                lbl6b3.BackColor = System.Drawing.Color.Black
            Case "Brown"
                nums = 1
                lbl6b3.BackColor = System.Drawing.Color.SaddleBrown
            Case "Red"
                nums = 2
                lbl6b3.BackColor = System.Drawing.Color.Red
            Case "Orange"
                nums = 3
                lbl6b3.BackColor = System.Drawing.Color.DarkOrange
            Case "Yellow"
                nums = 4
                lbl6b3.BackColor = System.Drawing.Color.Yellow
            Case "Green"
                nums = 5
                lbl6b3.BackColor = System.Drawing.Color.Green
            Case "Blue"
                nums = 6
                lbl6b3.BackColor = System.Drawing.Color.Blue
            Case "Violet"
                nums = 7
                lbl6b3.BackColor = System.Drawing.Color.DarkViolet
            Case "Grey"
                nums = 8
                lbl6b3.BackColor = System.Drawing.Color.Gray
            Case "White"
                nums = 9
                lbl6b3.BackColor = System.Drawing.Color.White
        End Select
        t333.Text = nums
        Calculate6Band()
    End Sub
    ''' <summary>
    ''' Six-band multiplier, with the same table as the five-band multiplier: powers of ten from
    ''' Black (1) to White (1000000000), plus Gold 0.1 and Silver 0.01. For example, Red writes 100
    ''' to t444.
    ''' </summary>
    Private Sub lst6b4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst6b4.SelectedIndexChanged
        Dim multiplier As Decimal = 0
        Select Case lst6b4.SelectedItem
            Case "Black"
                multiplier = 1
                lbl6b4.BackColor = System.Drawing.Color.Black
            Case "Brown"
                multiplier = 10
                lbl6b4.BackColor = System.Drawing.Color.SaddleBrown
            Case "Red"
                multiplier = 100
                lbl6b4.BackColor = System.Drawing.Color.Red
            Case "Orange"
                multiplier = 1000
                lbl6b4.BackColor = System.Drawing.Color.DarkOrange
            Case "Yellow"
                multiplier = 10000
                lbl6b4.BackColor = System.Drawing.Color.Yellow
            Case "Green"
                multiplier = 100000
                lbl6b4.BackColor = System.Drawing.Color.Green
            Case "Blue"
                multiplier = 1000000
                lbl6b4.BackColor = System.Drawing.Color.Blue
            Case "Violet"
                multiplier = 10000000
                lbl6b4.BackColor = System.Drawing.Color.DarkViolet
            Case "Grey"
                multiplier = 100000000
                lbl6b4.BackColor = System.Drawing.Color.Gray
            Case "White"
                multiplier = 1000000000
                lbl6b4.BackColor = System.Drawing.Color.White
            ' The fractional cases let the six-band result fall below ten ohms, just as in the
            ' five-band handler.
            Case "Gold"
                multiplier = 0.1
                lbl6b4.BackColor = System.Drawing.Color.Gold
            Case "Silver"
                multiplier = 0.01
                lbl6b4.BackColor = System.Drawing.Color.Silver
        End Select
        ' An unmatched selection writes 0 here, so whatever Calculate6Band computes from this box
        ' sees a zero multiplier.
        t444.Text = multiplier
        Calculate6Band()
    End Sub
    ''' <summary>
    ''' Six-band tolerance percentages, with the same table as the five-band tolerance handler. For
    ''' example, Gold gives 5 and Grey gives 0.05. Colours with no case write 0 and keep the label's
    ''' previous colour.
    ''' </summary>
    Private Sub lst6b5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst6b5.SelectedIndexChanged
        Dim tolerance As Decimal = 0
        Select Case lst6b5.SelectedItem
            Case "Brown"
                tolerance = 1
                lbl6b5.BackColor = System.Drawing.Color.SaddleBrown
            Case "Red"
                tolerance = 2
                lbl6b5.BackColor = System.Drawing.Color.Red
            Case "Green"
                tolerance = 0.5
                lbl6b5.BackColor = System.Drawing.Color.Green
            Case "Blue"
                tolerance = 0.25
                lbl6b5.BackColor = System.Drawing.Color.Blue
            Case "Violet"
                tolerance = 0.1
                lbl6b5.BackColor = System.Drawing.Color.DarkViolet
            Case "Grey"
                tolerance = 0.05
                lbl6b5.BackColor = System.Drawing.Color.Gray
            Case "Gold"
                tolerance = 5
                lbl6b5.BackColor = System.Drawing.Color.Gold
            Case "Silver"
                tolerance = 10
                lbl6b5.BackColor = System.Drawing.Color.Silver

        End Select
        ' The tolerance is written before Calculate6Band is called, so the recalculation uses the
        ' value just chosen.
        t555.Text = tolerance
        Calculate6Band()
    End Sub
    ''' <summary>
    ''' K/M shortening for the six-band panel: the number comes from TextBox111 and the short form
    ''' goes into TextBox222. For example, 56000 becomes "56K" and 330 is copied unchanged.
    ''' Non-numeric or empty text makes CDbl throw.
    ''' </summary>
    Private Sub TextBox111_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox111.TextChanged
        If CDbl(TextBox111.Text) >= 1000000 Then TextBox222.Text = CDbl(TextBox111.Text) / 1000000 & "M"
        If CDbl(TextBox111.Text) >= 1000 And CDbl(TextBox111.Text) < 1000000 Then TextBox222.Text = CDbl(TextBox111.Text) / 1000 & "K"
        If CDbl(TextBox111.Text) < 1000 Then TextBox222.Text = (TextBox111.Text)
    End Sub
    ''' <summary>
    ''' Reads TextBox666 and writes its short form back into TextBox444, the box that raised the
    ''' event, using the same three ranges as the other shortening handlers.
    ''' </summary>
    Private Sub TextBox444_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox444.TextChanged
        If CDbl(TextBox666.Text) >= 1000000 Then TextBox444.Text = CDbl(TextBox666.Text) / 1000000 & "M"
        If CDbl(TextBox666.Text) >= 1000 And CDbl(TextBox666.Text) < 1000000 Then TextBox444.Text = CDbl(TextBox666.Text) / 1000 & "K"
        If CDbl(TextBox666.Text) < 1000 Then TextBox444.Text = (TextBox666.Text)
    End Sub
    ''' <summary>
    ''' Reads TextBox777 and writes its short form into TextBox555, the triggering box, with the
    ''' same ranges. For example, 1500000 becomes "1.5M".
    ''' </summary>
    Private Sub TextBox555_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox555.TextChanged
        If CDbl(TextBox777.Text) >= 1000000 Then TextBox555.Text = CDbl(TextBox777.Text) / 1000000 & "M"
        If CDbl(TextBox777.Text) >= 1000 And CDbl(TextBox777.Text) < 1000000 Then TextBox555.Text = CDbl(TextBox777.Text) / 1000 & "K"
        If CDbl(TextBox777.Text) < 1000 Then TextBox555.Text = (TextBox777.Text)
    End Sub

    ''' <summary>
    ''' The End statement stops the whole program at once, so form closing events are not raised on
    ''' the way out.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        End
    End Sub
    ''' <summary>
    ''' Shows a fixed about message with the default OK button; the last argument sets the dialog's
    ''' title text. Nothing on the form is read or changed.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        MsgBox("Welcome to my resistors color code program 1.0V" & vbCrLf & vbCrLf & _
       "This program is helpful for electronics beginners." & vbCrLf & _
       "It works for (4 Band, 5 Band & 6 Band resistors)." & vbCrLf & vbCrLf & _
       "Programmed by MELBEVIA ^_^" & vbCrLf & "Thanks for using my program…", , "MELBEVIA")
    End Sub
End Class
