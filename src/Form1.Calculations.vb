' Turns resistor colour-band choices into a resistance with its tolerance and upper and lower
' limits, for 4-, 5- and 6-band resistors. Each list box handler maps the chosen colour to a
' digit, multiplier or tolerance percentage, paints its label in that colour, writes the number as
' text into its band box (t1, t11, t111 and so on), then calls the calculation for its band count.
' The calculation reads all of that band count's boxes back, so it can run after any single
' change. Writing the result boxes raises their TextChanged handlers, which rewrite values of a
' thousand or more with a K or M suffix. Selecting the first entry of each list on load or on a
' tab change fills the band boxes before they are read.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' SetSelected raises each list's SelectedIndexChanged, so each band box is filled and
        ' Calculate4Band reruns once per call. lst4b1 goes first so t1 is never empty when the
        ' digits are joined; boxes not yet set add nothing to the join and read as 0 through Num.
        lst4b1.SetSelected(0, True)
        lst4b2.SetSelected(0, True)
        lst4b3.SetSelected(0, True)
        lst4b4.SetSelected(0, True)

    End Sub

    Sub Calculate6Band()
        ' This is the same joining as in Calculate4Band but with three digit bands. For example,
        ' "4", "7" and "2" become 472, and a multiplier of 10 gives 4720.
        Dim digits As Decimal = t111.Text & t222.Text & t333.Text
        ' The multiplier box may hold a fraction: with a multiplier of 0.1, the digits 472 give
        ' 47.2.
        Dim ohms As Decimal = digits * Num(t444.Text)
        TextBox111.Text = ohms
        TextBox333.Text = t555.Text
        ' Both limits scale the nominal value by the tolerance percentage, e.g. 472 ohms at 5%
        ' gives about 495.6 here and 448.4 on the lower limit. They read TextBox111 back rather
        ' than using ohms.
        TextBox666.Text = ((100.0 + Num(t555.Text)) / 100.0) * Num(TextBox111.Text)
        TextBox444.Text = Num(TextBox666.Text)
        TextBox777.Text = ((100.0 - Num(t555.Text)) / 100.0) * Num(TextBox111.Text)
        TextBox555.Text = Num(TextBox777.Text)

    End Sub

    Sub Calculate5Band()

        Dim digits As Decimal = t11.Text & t22.Text & t33.Text
        ' With t11 "1", t22 "0", t33 "0" and a multiplier of 1000, the joined digits give 100 and
        ' ohms 100000.
        Dim ohms As Decimal = digits * Num(t44.Text)
        TextBox11.Text = ohms
        TextBox33.Text = t55.Text
        TextBox66.Text = ((100.0 + Num(t55.Text)) / 100.0) * Num(TextBox11.Text)
        TextBox44.Text = Num(TextBox66.Text)
        TextBox77.Text = ((100.0 - Num(t55.Text)) / 100.0) * Num(TextBox11.Text)
        TextBox55.Text = Num(TextBox77.Text)

    End Sub


    Sub Calculate4Band()

        ' The two digit texts are joined before conversion, so "4" and "7" give 47, not 11. With a
        ' multiplier of 100 that is 4700 ohms.
        Dim digits As Decimal = t1.Text & t2.Text
        Dim ohms As Decimal = digits * Num(t3.Text)
        ' Setting TextBox1 raises TextBox1_TextChanged, which writes the K or M form into
        ' TextBox2.
        TextBox1.Text = ohms
        TextBox3.Text = t4.Text
        ' With t4 "5" and 4700 ohms, the upper limit is (105 / 100) * 4700, about 4935, and the
        ' lower limit below is (95 / 100) * 4700, about 4465.
        TextBox6.Text = ((100.0 + Num(t4.Text)) / 100.0) * Num(TextBox1.Text)
        ' Assigning TextBox4 raises TextBox4_TextChanged, which replaces this plain number with
        ' the suffixed form of TextBox6.
        TextBox4.Text = Num(TextBox6.Text)
        TextBox7.Text = ((100.0 - Num(t4.Text)) / 100.0) * Num(TextBox1.Text)
        TextBox5.Text = Num(TextBox7.Text)

    End Sub

    ' The bands and results are written in the current culture's number format, so they are read
    ' back in it: "0,1" is 0.1 where the decimal separator is a comma. A band not chosen yet
    ' leaves its box empty, which reads as 0.
    Function Num(ByVal s As String) As Double
        ' CDbl raises an error on text that is not a number, so a value carrying a K or M suffix
        ' can't be read here.
        If s = "" Then Return 0
        Return CDbl(s)
    End Function

    Private Sub lst4b1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst4b1.SelectedIndexChanged
        Dim nums As Decimal = 0
        ' SelectedItem is compared with the colour names as strings. An item that matches no case
        ' leaves nums at 0 and the label's colour as it was. This first digit band has no Black
        ' entry.
        Select Case lst4b1.SelectedItem
            Case "Brown"
                nums = 1
                lbl4b1.BackColor = Color.SaddleBrown
            Case "Red"
                nums = 2
                lbl4b1.BackColor = Color.Red
            Case "Orange"
                nums = 3
                lbl4b1.BackColor = Color.DarkOrange
            Case "Yellow"
                nums = 4
                lbl4b1.BackColor = Color.Yellow
            Case "Green"
                nums = 5
                lbl4b1.BackColor = Color.Green
            Case "Blue"
                nums = 6
                lbl4b1.BackColor = Color.Blue
            Case "Violet"
                nums = 7
                lbl4b1.BackColor = Color.DarkViolet
            Case "Grey"
                nums = 8
                lbl4b1.BackColor = Color.Gray
            Case "White"
                nums = 9
                lbl4b1.BackColor = Color.White
        End Select
        ' The Decimal is written as text so Calculate4Band can join it with the second digit.
        t1.Text = nums
        Calculate4Band()
    End Sub

    Private Sub lst4b2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst4b2.SelectedIndexChanged
        Dim nums As Decimal = 0
        Select Case lst4b2.SelectedItem
            Case "Black"
                nums = 0
                lbl4b2.BackColor = Color.Black
            Case "Brown"
                nums = 1
                lbl4b2.BackColor = Color.SaddleBrown
            Case "Red"
                nums = 2
                lbl4b2.BackColor = Color.Red
            Case "Orange"
                nums = 3
                lbl4b2.BackColor = Color.DarkOrange
            Case "Yellow"
                nums = 4
                lbl4b2.BackColor = Color.Yellow
            Case "Green"
                nums = 5
                lbl4b2.BackColor = Color.Green
            Case "Blue"
                nums = 6
                lbl4b2.BackColor = Color.Blue
            Case "Violet"
                nums = 7
                lbl4b2.BackColor = Color.DarkViolet
            Case "Grey"
                nums = 8
                lbl4b2.BackColor = Color.Gray
            Case "White"
                nums = 9
                lbl4b2.BackColor = Color.White
        End Select
        t2.Text = nums
        Calculate4Band()
    End Sub

    Private Sub lst4b3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst4b3.SelectedIndexChanged
        ' Black to White give powers of ten from 1 up to 1000000000, and Gold and Silver divide by
        ' 10 and 100, so Red, Red, Gold gives 22 * 0.1 = 2.2 ohms.
        Dim multiplier As Decimal = 0
        Select Case lst4b3.SelectedItem
            Case "Black"
                multiplier = 1
                lbl4b3.BackColor = Color.Black
            Case "Brown"
                multiplier = 10
                lbl4b3.BackColor = Color.SaddleBrown
            Case "Red"
                multiplier = 100
                lbl4b3.BackColor = Color.Red
            Case "Orange"
                multiplier = 1000
                lbl4b3.BackColor = Color.DarkOrange
            Case "Yellow"
                multiplier = 10000
                lbl4b3.BackColor = Color.Yellow
            Case "Green"
                multiplier = 100000
                lbl4b3.BackColor = Color.Green
            Case "Blue"
                multiplier = 1000000
                lbl4b3.BackColor = Color.Blue
            Case "Violet"
                multiplier = 10000000
                lbl4b3.BackColor = Color.DarkViolet
            Case "Grey"
                multiplier = 100000000
                lbl4b3.BackColor = Color.Gray
            Case "White"
                multiplier = 1000000000
                lbl4b3.BackColor = Color.White
            Case "Gold"
                multiplier = 0.1D
                lbl4b3.BackColor = Color.Gold
            Case "Silver"
                multiplier = 0.01D
                lbl4b3.BackColor = Color.Silver
        End Select

        t3.Text = multiplier
        Calculate4Band()
    End Sub

    Private Sub lst4b4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst4b4.SelectedIndexChanged
        ' The value is a percentage: Gold 5 means plus or minus 5%, and Grey 0.05 means plus or
        ' minus 0.05%. A colour with no case gives 0, which makes both limits equal to the nominal
        ' value.
        Dim tolerance As Decimal = 0
        Select Case lst4b4.SelectedItem

            Case "Brown"
                tolerance = 1
                lbl4b4.BackColor = Color.SaddleBrown
            Case "Red"
                tolerance = 2
                lbl4b4.BackColor = Color.Red
            Case "Green"
                tolerance = 0.5D
                lbl4b4.BackColor = Color.Green
            Case "Blue"
                tolerance = 0.25D
                lbl4b4.BackColor = Color.Blue
            Case "Violet"
                tolerance = 0.1D
                lbl4b4.BackColor = Color.DarkViolet
            Case "Grey"
                tolerance = 0.05D
                lbl4b4.BackColor = Color.Gray
            Case "Gold"
                tolerance = 5
                lbl4b4.BackColor = Color.Gold
            Case "Silver"
                tolerance = 10
                lbl4b4.BackColor = Color.Silver
        End Select
        t4.Text = tolerance
        Calculate4Band()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Comparing the text with a number converts the text to Double. Exactly one of the three
        ' ranges applies to any value: 2200000 becomes "2.2M", 4700 becomes "4.7K", and 470 is
        ' copied unchanged.
        If TextBox1.Text >= (1 * 10 ^ 6) Then
            TextBox2.Text = (TextBox1.Text / 1000000) & "M"
        End If

        If TextBox1.Text >= 1000 And TextBox1.Text < (1 * 10 ^ 6) Then
            TextBox2.Text = (TextBox1.Text / 1000) & "K"
        End If

        If TextBox1.Text < 1000 Then
            TextBox2.Text = TextBox1.Text
        End If

    End Sub


    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' The test reads TextBox6, the plain upper limit, because TextBox4's own text carries a K
        ' or M suffix once this handler has run. For example, 4935 is shown as "4.935K".
        If TextBox6.Text >= (1 * 10 ^ 6) Then
            TextBox4.Text = (TextBox6.Text / 1000000) & "M"
        End If

        If TextBox6.Text >= 1000 And TextBox6.Text < (1 * 10 ^ 6) Then
            TextBox4.Text = (TextBox6.Text / 1000) & "K"
        End If

        If TextBox6.Text < 1000 Then
            TextBox4.Text = TextBox6.Text
        End If
    End Sub


    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        ' Works like TextBox4_TextChanged but for the lower limit, reading the plain value from
        ' TextBox7; 4465 is shown as "4.465K".
        If TextBox7.Text >= (1 * 10 ^ 6) Then
            TextBox5.Text = (TextBox7.Text / 1000000) & "M"
        End If

        If TextBox7.Text >= 1000 And TextBox7.Text < (1 * 10 ^ 6) Then
            TextBox5.Text = (TextBox7.Text / 1000) & "K"
        End If

        If TextBox7.Text < 1000 Then
            TextBox5.Text = TextBox7.Text
        End If
    End Sub


    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Tab 0's lists are set in Form1_Load. For tabs 1 and 2, the lists are set each time the
        ' tab is chosen, so every visit resets that tab's bands to their first entries and
        ' recalculates.
        Select Case TabControl1.SelectedIndex

            Case 1

                ' As in Form1_Load, each call raises the list's handler and fills its band box.
                ' lst5b1 goes first so t11 is filled before Calculate5Band joins the digits.
                lst5b1.SetSelected(0, True)
                lst5b2.SetSelected(0, True)
                lst5b3.SetSelected(0, True)
                lst5b4.SetSelected(0, True)
                lst5b5.SetSelected(0, True)

            Case 2

                lst6b1.SetSelected(0, True)
                lst6b2.SetSelected(0, True)
                lst6b3.SetSelected(0, True)
                lst6b4.SetSelected(0, True)
                lst6b5.SetSelected(0, True)
                lst6b6.SetSelected(0, True)

        End Select
    End Sub

    Private Sub lst5b1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst5b1.SelectedIndexChanged
        Dim nums As Decimal = 0
        ' Uses the same colour-to-digit mapping as lst4b1, with no Black for the first digit, and
        ' writes to t11.
        Select Case lst5b1.SelectedItem
            Case "Brown"
                nums = 1
                lbl5b1.BackColor = Color.SaddleBrown
            Case "Red"
                nums = 2
                lbl5b1.BackColor = Color.Red
            Case "Orange"
                nums = 3
                lbl5b1.BackColor = Color.DarkOrange
            Case "Yellow"
                nums = 4
                lbl5b1.BackColor = Color.Yellow
            Case "Green"
                nums = 5
                lbl5b1.BackColor = Color.Green
            Case "Blue"
                nums = 6
                lbl5b1.BackColor = Color.Blue
            Case "Violet"
                nums = 7
                lbl5b1.BackColor = Color.DarkViolet
            Case "Grey"
                nums = 8
                lbl5b1.BackColor = Color.Gray
            Case "White"
                nums = 9
                lbl5b1.BackColor = Color.White
        End Select
        t11.Text = nums
        Calculate5Band()
    End Sub

    Private Sub lst5b2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst5b2.SelectedIndexChanged
        Dim nums As Decimal = 0
        ' The second digit band accepts Black as 0, so Brown, Black gives the digits 10.
        Select Case lst5b2.SelectedItem
            Case "Black"
                nums = 0
                lbl5b2.BackColor = Color.Black
            Case "Brown"
                nums = 1
                lbl5b2.BackColor = Color.SaddleBrown
            Case "Red"
                nums = 2
                lbl5b2.BackColor = Color.Red
            Case "Orange"
                nums = 3
                lbl5b2.BackColor = Color.DarkOrange
            Case "Yellow"
                nums = 4
                lbl5b2.BackColor = Color.Yellow
            Case "Green"
                nums = 5
                lbl5b2.BackColor = Color.Green
            Case "Blue"
                nums = 6
                lbl5b2.BackColor = Color.Blue
            Case "Violet"
                nums = 7
                lbl5b2.BackColor = Color.DarkViolet
            Case "Grey"
                nums = 8
                lbl5b2.BackColor = Color.Gray
            Case "White"
                nums = 9
                lbl5b2.BackColor = Color.White
        End Select
        t22.Text = nums
        Calculate5Band()
    End Sub

    Private Sub lst5b3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lst5b3.SelectedIndexChanged
        Dim nums As Decimal = 0
        ' The third digit band uses the same mapping as the second and writes t33, the last of the
        ' three digits Calculate5Band joins.
        Select Case lst5b3.SelectedItem
            Case "Black"
                nums = 0
                lbl5b3.BackColor = Color.Black
            Case "Brown"
                nums = 1
                lbl5b3.BackColor = Color.SaddleBrown
            Case "Red"
                nums = 2
                lbl5b3.BackColor = Color.Red
            Case "Orange"
                nums = 3
                lbl5b3.BackColor = Color.DarkOrange
            Case "Yellow"
                nums = 4
                lbl5b3.BackColor = Color.Yellow
            Case "Green"
                nums = 5
                lbl5b3.BackColor = Color.Green
            Case "Blue"
                nums = 6
                lbl5b3.BackColor = Color.Blue
            Case "Violet"
                nums = 7
                lbl5b3.BackColor = Color.DarkViolet
            Case "Grey"
                nums = 8
                lbl5b3.BackColor = Color.Gray
            Case "White"
                nums = 9
                lbl5b3.BackColor = Color.White
        End Select

        ' The digit is stored as text so it is joined after t11 and t22; for example, 4, 7 and 0
        ' give 470.
        t33.Text = nums
        Calculate5Band()
    End Sub

End Class
