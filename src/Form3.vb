''' <summary>
''' Lets the user edit three shared settings: the odds format with two toggle buttons, the accuracy
''' with three radio buttons and the minimum stake with a text box. Load shows the current module
''' values, and the two toggle buttons change oddsformat at once. Button3 collects the radio choice,
''' checks the typed stake against a list of accepted shapes and packs everything into a
''' ten-character record. It then overwrites cdc.ini with that record and reloads the module values
''' from it before closing.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Left = Form1.Left + 50
        Me.Top = Form1.Top + 40
        ' Only the button for the current format is highlighted here; any other value leaves both
        ' buttons unchanged.
        If oddsformat = "1" Then
            Button1.BackColor = Color.DodgerBlue
            Button1.ForeColor = Color.White
        End If
        If oddsformat = "2" Then
            Button2.BackColor = Color.DodgerBlue
            Button2.ForeColor = Color.White
        End If
        TextBox1.Text = smallest
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        If accuracy = "1" Then
            RadioButton1.Checked = True
        End If
        If accuracy = "2" Then
            RadioButton2.Checked = True
        End If
        If accuracy = "3" Then
            RadioButton3.Checked = True
        End If

    End Sub

    Private Sub button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A white background marks the unselected button, so clicking the one already selected
        ' does nothing.
        If Button1.BackColor = Color.White Then
            Button1.BackColor = Color.DodgerBlue
            Button1.ForeColor = Color.White
            Button2.BackColor = Color.White
            Button2.ForeColor = Color.Black
            oddsformat = "1"
        Else
            Exit Sub
        End If
    End Sub

    Private Sub button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Button2.BackColor = Color.White Then
            Button2.BackColor = Color.DodgerBlue
            Button2.ForeColor = Color.White
            Button1.BackColor = Color.White
            Button1.ForeColor = Color.Black
            oddsformat = "2"
        Else
            Exit Sub
        End If
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Record layout: column 1 holds the format code, columns 2 to 5 the stake text and column
        ' 10 the accuracy code; unused columns stay spaces.
        Dim record As String = Space(10)
        Mid$(record, 1, 1) = oddsformat
        ' If no radio button is checked, accuracy keeps its previous value.
        If RadioButton1.Checked = True Then
            accuracy = "1"
        End If
        If RadioButton2.Checked = True Then
            accuracy = "2"
        End If
        If RadioButton3.Checked = True Then
            accuracy = "3"
        End If
        Mid$(record, 10, 1) = accuracy
        Dim position As Integer
        Dim mask As String
        Dim typed As String = RTrim(TextBox1.Text)
        mask = ""
        ' Builds a shape mask where digits become "#", dots stay "." and other characters become "?",
        ' so that no accepted shape holds them. For example, "2.5" gives "#.#".
        For position = 1 To Len(typed)
            If InStr("1234567890", Mid(typed, position, 1)) > 0 Then
                mask += "#"
            End If
            If Mid(typed, position, 1) = "." Then
                mask += "."
            End If
            If InStr("1234567890.", Mid(typed, position, 1)) = 0 Then
                mask += "?"
            End If
        Next
        If mask = "#" Then
            smallest = typed
        ElseIf mask = "##" Then
            smallest = typed
        ElseIf mask = "###" Then
            smallest = typed
        ElseIf mask = "####" Then
            smallest = typed
        ElseIf mask = ".#" Then
            smallest = "0" & typed
        ElseIf mask = ".##" Then
            smallest = "0" & typed
        ElseIf mask = ".###" Then
            ' Keeps only two decimals, so .125 becomes 0.12, which fits the four stake columns.
            smallest = "0" & Mid(typed, 1, 3)
        ElseIf mask = "#." Then
            ' Drops the trailing dot, so 5. becomes 5.
            smallest = Mid(typed, 1, 1)
        ElseIf mask = "#.#" Then
            smallest = typed
        ElseIf mask = "#.##" Then
            smallest = typed
        ElseIf mask = "##." Then
            smallest = Mid(typed, 1, 2)
        ElseIf mask = "##.#" Then
            smallest = typed
        ElseIf mask = "###." Then
            smallest = Mid(typed, 1, 3)
        Else
            typed = "0.00"
        End If
        Mid$(record, 2, 4) = smallest
        Dim FS As New System.IO.FileStream("cdc.ini", IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.None)
        Dim SW As New System.IO.StreamWriter(FS)
        SW.WriteLine(record)
        SW.Close()
        FS.Close()
        oddsformat = Mid(record, 1, 1)
        ' Reading eight columns picks up only spaces after the stake, so RTrim turns a saved 5
        ' back into 5.
        smallest = RTrim(Mid(record, 2, 8))
        accuracy = Mid(record, 10, 1)
        Me.Close()
    End Sub
End Class
