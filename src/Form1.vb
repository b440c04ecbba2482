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
            Dim rd As String = SR.ReadLine() & ""
            SR.Close()
            FS.Close()
            oddsformat = Mid(rd, 1, 1)
            smallest = RTrim(Mid(rd, 2, 8))
            accuracy = Mid(rd, 10, 1)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form3.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form2.ShowDialog()
    End Sub
End Class
