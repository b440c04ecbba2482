''' <summary>
''' Shows the help text in a window placed at an offset from Form1. It builds the text line by line
''' into one string, puts it into RichTextBox1, then styles a few spans by selecting fixed character
''' offsets into that string. The offsets are counted in the finished text, so any change to earlier
''' wording shifts which characters get styled.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form1 here is the default instance, so this window opens 30 pixels right of and 50
        ' pixels below wherever the main form currently sits.
        Me.Left = Form1.Left + 30
        Me.Top = Form1.Top + 50
        Dim st As String
        Dim nl As String

        ' Each break is a single carriage return, and the style offsets below count it as one
        ' character.
        nl = vbCr
        st = " Help" & nl
        st += " " & StrDup(7, Chr(150)) & nl

        st += " The dutching calculator allows you to dutch your selections so payouts are the same whatever" & nl
        st += " the outcome." & nl
        st += " From ""settings"" you may choose the decimal format for the odds or the fractional format (A/B)," & nl
        st += " the accuracy level and you can also set the minimum accepted stake." & nl & nl
        st += " The total stake and decimal prices are inputed as decimal numbers with dot delimiter (.) for" & nl
        st += " the decimal places and no use is made of a thousands delimiter." & nl
        st += " Fractional prices are inputed as A/B (integer1/integer2 - e.g. 7/2)." & nl & nl
        st += " The accuracy level can be to two decimal places, one decimal place, or entire multiples of the" & nl
        st += " minimum stake (as this is required by some betting operators)." & nl & nl
        st += " If you enter a valid total stake and prices and click ""calculate"", the program calculates for you" & nl
        st += " the partial stakes and returns in each case (the returns are theoretically equal, but may differ" & nl
        st += " slightly depending also on your chosen level of accuracy). Also the theoretical resultant price" & nl
        st += " of the entire bet is displayed." & nl & nl
        st += " If one or more of the partial stakes work out to be under the minimum stake, the partial stakes" & nl
        st += " are displayed in red, to warn you that the bets are most likely unacceptable (and you have to" & nl
        st += " increase your total stake)." & nl & nl
        st += " If you enter by mistake garbage input, the program will not crash but does not calculate."

        RichTextBox1.Text = st
        RichTextBox1.Refresh()
        With RichTextBox1
            ' Each New Font call replaces the span's style with only the one given, rather than
            ' adding to any style already there.
            .Select(1, 9)
            .SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Bold)
            .Select(130, 8)
            .SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic)
            .Select(310, 7)
            .SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Underline)
            .Select(449, 10)
            .SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Underline)
            .Select(736, 9)
            .SelectionFont = New Font(RichTextBox1.SelectionFont, FontStyle.Italic)
        End With


    End Sub
End Class
