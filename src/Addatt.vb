''' <summary>
''' Adds a "name, value" entry from nam and attde to From's attlist1 and attlist2 and appends it to
''' attlist.txt beside the executable, then closes; Button2 just closes.
''' </summary>
Public Class Addatt
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim currentDirectory As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath)
        Dim fileName As String = "attlist.txt"
        Dim filePath As String = System.IO.Path.Combine(currentDirectory, fileName)
        From.attlist1.Items.Add(nam.Text + ", " + attde.Value.ToString())
        From.attlist2.Items.Add(nam.Text + ", " + attde.Value.ToString())
        ' ReadAllLines needs the file to exist; a line break is prepended only when it already has
        ' lines, so entries stay one per line.
        If System.IO.File.ReadAllLines(filePath).Length > 0 Then
            IO.File.AppendAllText(filePath, (vbCrLf + nam.Text + ", " + attde.Value.ToString()))

        Else
            IO.File.AppendAllText(filePath, (nam.Text + ", " + attde.Value.ToString()))
        End If

        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()

    End Sub
End Class
