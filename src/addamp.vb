''' <summary>
''' Button1 builds a "name, appammo, ampde" entry, adds it to From's amplist1 and amplist2, appends
''' it to amplist.txt in the executable's folder and closes; Button2 closes without saving.
''' </summary>
Public Class Addamp
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Dim currentDirectory As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath)
        Dim fileName As String = "amplist.txt"
        Dim filePath As String = System.IO.Path.Combine(currentDirectory, fileName)
        From.amplist1.Items.Add(nam.Text + ", " + appammo.Value.ToString() + ", " + ampde.Value.ToString())
        From.amplist2.Items.Add(nam.Text + ", " + appammo.Value.ToString() + ", " + ampde.Value.ToString())
        ' Prefixing vbCrLf only for a non-empty file keeps one entry per line with no leading
        ' blank line.
        If System.IO.File.ReadAllLines(filePath).Length > 0 Then
            IO.File.AppendAllText(filePath, (vbCrLf + nam.Text + ", " + appammo.Value.ToString() + ", " + ampde.Value.ToString()))

        Else
            IO.File.AppendAllText(filePath, (nam.Text + ", " + appammo.Value.ToString() + ", " + ampde.Value.ToString()))
        End If

        Me.Close()

    End Sub
End Class
