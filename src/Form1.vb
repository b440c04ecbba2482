Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without cdc.ini: decimal odds, a smallest stake of 0.1 and two decimals.
        oddsformat = "1"
        smallest = "0.1"
        accuracy = "1"
        If System.IO.File.Exists("cdc.ini") Then
            ' Reads the record at the positions Form3.Button3_Click writes it.
            Dim FS As New System.IO.FileStream("cdc.ini", IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
            Dim SR As New System.IO.StreamReader(FS)
            Dim record As String = SR.ReadLine()
            SR.Close()
            FS.Close()
            oddsformat = Mid(record, 1, 1)
            smallest = RTrim(Mid(record, 2, 8))
            accuracy = Mid(record, 10, 1)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim prices() As TextBox = {TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7}
        Dim stakes() As Label = {Label5, Label6, Label7, Label8, Label9, Label10}
        Dim returns() As Label = {Label11, Label12, Label13, Label14, Label15, Label16}
        Dim d(5) As Double
        Dim total, sum, st As Double
        Dim i As Integer
        Dim low As Boolean = False
        Dim sm As Double = Val(smallest)
        ' Garbage input leaves all the results empty.
        For i = 0 To 5
            stakes(i).Text = ""
            returns(i).Text = ""
        Next
        Label18.Text = ""
        If Not Number(TextBox1.Text, total) Then Exit Sub
        If accuracy = "3" And sm <= 0 Then Exit Sub
        ' Empty price boxes are skipped.
        For i = 0 To 5
            If prices(i).Text <> "" Then
                If Not Price(prices(i).Text, d(i)) Then Exit Sub
                sum += 1 / d(i)
            End If
        Next
        If sum = 0 Then Exit Sub
        For i = 0 To 5
            If d(i) > 0 Then
                st = total / d(i) / sum
                If accuracy = "2" Then
                    st = Math.Round(st, 1)
                ElseIf accuracy = "3" Then
                    st = Math.Round(st / sm) * sm
                Else
                    st = Math.Round(st, 2)
                End If
                If st < sm Then low = True
                stakes(i).Text = st.ToString("0.00", Globalization.CultureInfo.InvariantCulture)
                returns(i).Text = (st * d(i)).ToString("0.00", Globalization.CultureInfo.InvariantCulture)
            End If
        Next
        ' Part stakes under the smallest stake are most likely not accepted: they are shown in red.
        For i = 0 To 5
            stakes(i).ForeColor = If(low, Color.Red, Me.ForeColor)
        Next
        Label18.Text = (1 / sum).ToString("0.00", Globalization.CultureInfo.InvariantCulture)
    End Sub

    ' A number with a dot (.) for the decimal places and no thousands delimiter.
    Private Function Number(ByVal tx As String, ByRef x As Double) As Boolean
        Return Double.TryParse(tx, Globalization.NumberStyles.AllowDecimalPoint, Globalization.CultureInfo.InvariantCulture, x)
    End Function

    ' A price as a decimal price: a number above 1, or A/B (whole numbers above zero) worth A/B + 1.
    Private Function Price(ByVal tx As String, ByRef d As Double) As Boolean
        If oddsformat = "2" Then
            Dim ab() As String = tx.Split("/"c)
            Dim a, b As Integer
            If ab.Length <> 2 OrElse Not Integer.TryParse(ab(0), Globalization.NumberStyles.None, Nothing, a) _
                OrElse Not Integer.TryParse(ab(1), Globalization.NumberStyles.None, Nothing, b) OrElse a = 0 OrElse b = 0 Then
                Return False
            End If
            d = a / b + 1
            Return True
        End If
        Return Number(tx, d) AndAlso d > 1
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form3.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form2.ShowDialog()
    End Sub
End Class
