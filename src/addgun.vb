''' <summary>
''' Button1 builds a "name, weaammo, weapde" entry, adds it to From's gunlist1 and gunlist2, appends
''' it to gunlist.txt beside the executable and closes; Button2 closes without saving.
''' </summary>
Public Class addgun
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim currentDirectory As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath)
        Dim fileName As String = "gunlist.txt"
        Dim filePath As String = System.IO.Path.Combine(currentDirectory, fileName)
        From.gunlist1.Items.Add(nam.Text + ", " + weaammo.Value.ToString() + ", " + weapde.Value.ToString())
        From.gunlist2.Items.Add(nam.Text + ", " + weaammo.Value.ToString() + ", " + weapde.Value.ToString())
        ' ReadAllLines needs gunlist.txt to exist; an empty file gets the entry with no leading
        ' line break, any other file gets it on a new line.
        If System.IO.File.ReadAllLines(filePath).Length > 0 Then
            IO.File.AppendAllText(filePath, (vbCrLf + nam.Text + ", " + weaammo.Value.ToString() + ", " + weapde.Value.ToString()))

        Else
            IO.File.AppendAllText(filePath, (nam.Text + ", " + weaammo.Value.ToString() + ", " + weapde.Value.ToString()))
        End If

        Me.Close()

    End Sub

End Class
