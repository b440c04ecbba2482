' Module1's settings and the current directory are shared by all the forms: these tests stay in one
' class, so that they run one at a time, each in a new directory.
Public Class FormsTests

    Public Sub New()
        NewDirectory()
    End Sub

    Private Shared Sub NewDirectory()
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
    End Sub

    ' Shows a new main window, which loads its settings from cdc.ini when ini is given.
    Private Shared Function Shown(Optional ByVal ini As String = Nothing) As Form
        If ini IsNot Nothing Then IO.File.WriteAllText("cdc.ini", ini & Environment.NewLine)
        Dim f As New WindowsApplication1.Form1()
        f.Show()
        Return f
    End Function

    ' Clicks the button of f that opens the dialog named, and works the dialog while it is shown.
    Private Shared Sub Dialog(ByVal f As Form, ByVal button As String, ByVal dialogName As String, ByVal work As Action(Of Form))
        Dim err As Exception = Nothing
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim d As Form = Application.OpenForms(dialogName)
                               Try
                                   work(d)
                               Catch ex As Exception
                                   err = ex
                               Finally
                                   If d IsNot Nothing AndAlso d.Visible Then d.Close()
                               End Try
                           End Sub
        t.Start()
        CType(f.Controls(button), Button).PerformClick()
        t.Dispose()
        If err IsNot Nothing Then Throw New Exception("in " & dialogName, err)
    End Sub

    ' What Form3 shows: the odds format button in blue, the smallest stake and the accuracy checked.
    Private Shared Function Settings(ByVal d As Form) As String
        Dim st As String = If(d.Controls("Button1").BackColor = Color.DodgerBlue, "Decimal", "Fractional")
        For Each n As String In {"RadioButton1", "RadioButton2", "RadioButton3"}
            If CType(d.Controls(n), RadioButton).Checked Then st += " " & n
        Next
        Return st & " " & d.Controls("TextBox1").Text
    End Function

    Private Shared Function Saved() As String
        Return IO.File.ReadAllText("cdc.ini").TrimEnd()
    End Function

    <Fact>
    Public Sub SettingsAreSavedAndReadBack()
        Dim shownFirst As String = "", shownAgain As String = ""
        Dim f As Form = Shown()
        Dialog(f, "Button2", "Form3", Sub(d)
                                          shownFirst = Settings(d)
                                          CType(d.Controls("Button2"), Button).PerformClick()
                                          d.Controls("TextBox1").Text = ".5"
                                          CType(d.Controls("RadioButton3"), RadioButton).Checked = True
                                          CType(d.Controls("Button3"), Button).PerformClick()
                                      End Sub)
        Assert.Equal("Decimal RadioButton1 0.1", shownFirst)
        Assert.Equal("20.5     3", Saved())
        ' A mistake keeps the smallest stake saved before.
        Dialog(f, "Button2", "Form3", Sub(d)
                                          d.Controls("TextBox1").Text = "1a"
                                          CType(d.Controls("Button3"), Button).PerformClick()
                                      End Sub)
        f.Close()
        Assert.Equal("20.5     3", Saved())
        ' A main window loaded where there is no cdc.ini goes back to the defaults; the next one reads the file.
        Dim dir As String = Environment.CurrentDirectory
        NewDirectory()
        Shown().Close()
        Environment.CurrentDirectory = dir
        f = Shown()
        Dialog(f, "Button2", "Form3", Sub(d) shownAgain = Settings(d))
        f.Close()
        Assert.Equal("Fractional RadioButton3 0.5", shownAgain)
    End Sub

    <Fact>
    Public Sub HelpShowsTheHelpText()
        Dim text As String = ""
        Dim f As Form = Shown()
        Dialog(f, "Button3", "Form2", Sub(d) text = d.Controls("RichTextBox1").Text)
        f.Close()
        Assert.StartsWith(" Help", text)
        Assert.Contains("dutch your selections so payouts are the same", text)
    End Sub

    ' Loads a main window with cdc.ini holding ini, types the total stake and the prices, and clicks Calculate.
    Private Shared Function Calculated(ByVal ini As String, ByVal total As String, ByVal ParamArray prices() As String) As Form
        Dim f As Form = Shown(ini)
        Calculate(f, total, prices)
        Return f
    End Function

    Private Shared Sub Calculate(ByVal f As Form, ByVal total As String, ByVal ParamArray prices() As String)
        f.Controls("TextBox1").Text = total
        For i As Integer = 0 To 5
            f.Controls("TextBox" & (i + 2)).Text = If(i < prices.Length, prices(i), "")
        Next
        CType(f.Controls("Button1"), Button).PerformClick()
    End Sub

    ' Each part stake with its return, then the price of the whole bet.
    Private Shared Function Results(ByVal f As Form) As String
        Dim st As String = ""
        For i As Integer = 0 To 5
            st += f.Controls("Label" & (i + 5)).Text & "/" & f.Controls("Label" & (i + 11)).Text & " "
        Next
        Return st.Replace("/ ", "") & "= " & f.Controls("Label18").Text
    End Function

    <Fact>
    Public Sub CalculateDutchesTheTotalStake()
        Dim f As Form = Calculated(Nothing, "100", "2", "4")
        Assert.Equal("66.67/133.34 33.33/133.32 = 1.33", Results(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub CalculateRules()
        ' Fractional prices A/B are worth A/B + 1; empty boxes are skipped.
        Dim f As Form = Calculated("20.1     1", "100", "", "1/1", "3/1")
        Assert.Equal("66.67/133.34 33.33/133.32 = 1.33", Results(f))
        f.Close()
        ' Accuracy: one decimal, and multiples of the smallest stake.
        f = Calculated("10.1     2", "100", "2", "4")
        Assert.Equal("66.70/133.40 33.30/133.20 = 1.33", Results(f))
        f.Close()
        f = Calculated("15       3", "100", "2", "4")
        Assert.Equal("65.00/130.00 35.00/140.00 = 1.33", Results(f))
        f.Close()
        ' Part stakes under the smallest stake are red, otherwise in the normal colour.
        f = Calculated("15       1", "10", "2", "4")
        Assert.Equal(Color.Red, f.Controls("Label5").ForeColor)
        Calculate(f, "100", "2", "4")
        Assert.Equal(f.ForeColor, f.Controls("Label5").ForeColor)
        f.Close()
    End Sub

    <Fact>
    Public Sub GarbageInputIsNotCalculated()
        Dim f As Form = Shown()
        For Each input As String() In {({"1,000", "2", "4"}), ({"100", "2", "abc"}), ({"100", "2", "1"}), ({"100"})}
            Calculate(f, "100", "2", "4")
            Calculate(f, input(0), input.Skip(1).ToArray())
            Assert.Equal("= ", Results(f))
        Next
        f.Close()
        f = Calculated("20.1     1", "100", "2/1", "3/0")
        Assert.Equal("= ", Results(f))
        Calculate(f, "100", "2/1", "2.5")
        Assert.Equal("= ", Results(f))
        f.Close()
        f = Calculated("10       3", "100", "2", "4")
        Assert.Equal("= ", Results(f))
        f.Close()
    End Sub
End Class
